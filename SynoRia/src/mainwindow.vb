' Declares the controls and state fields of the application's main Windows Forms window. The
' controls are labels, text boxes, a combo box, group boxes, a nine-page skinned tab control, a
' large set of skinned buttons, two picture boxes, a web browser control, four timers, a tooltip
' and a file-open dialog. Every control is a WithEvents field, so event handlers can attach to it
' through Handles clauses. No initialiser sets the state fields that follow the controls, so each
' starts at its type's default until code assigns it. A block of constants gives names to the
' Windows device-change message and its event codes, and a NetworkChange field exposes network
' connectivity events.
Imports System.Threading
Imports System.Management
Imports WW.Cad.Drawing
Imports WW.Cad.IO
Imports WW.Cad.Base
Imports System.Drawing.Imaging
Imports System.Web
Imports System.ComponentModel
Imports System.Media

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class mainwindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the non-visual components added to it; disposing the container disposes each of them,
    ''' so any component not added to it must be disposed separately.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets a method bind to this control's events with a Handles clause; assigning a
    ''' different control to the field moves those bindings to the new instance and detaches them
    ''' from the old one.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 until an item is selected, so reading SelectedItem before any selection
    ''' yields Nothing.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ShowDialog blocks until the dialog closes, and FileName only holds a chosen path when
    ''' ShowDialog returns DialogResult.OK.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Like the other group boxes, this is a container: hiding or disabling it hides or disables
    ''' every child control placed inside it.
    ''' </summary>
    Friend WithEvents tpzddx As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Clicks on the link text raise LinkClicked, whose event arguments identify which link was
    ''' hit.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Windows Forms timer: Tick runs on the UI thread through the message loop, so handlers may
    ''' touch controls directly, but a slow handler freezes the window, and pending ticks are merged
    ''' rather than queued while the thread is busy.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Skinned buttons from the CCWin.SkinControl library. Each one is a separate field, so code
    ''' that treats them as a group must first collect them, for example into an array with the
    ''' element type of lsbtns.
    ''' </summary>
    Friend WithEvents SkinButton2 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton1 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton4 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton5 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton6 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton7 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton8 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton9 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton10 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton11 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton12 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton13 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton14 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton15 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton16 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton17 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton18 As CCWin.SkinControl.SkinButton
    ''' <summary>
    ''' One ToolTip component serves many controls, because SetToolTip registers a separate text for
    ''' each control it is given.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents sertb As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SelectedIndex is -1 when nothing is selected, and removing an item shifts the index of every
    ''' item after it down by one.
    ''' </summary>
    Friend WithEvents ListBoxser As System.Windows.Forms.ListBox
    Friend WithEvents SkinButton166 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton181 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton39 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton40 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton41 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton42 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton43 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton34 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton35 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton36 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton37 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton38 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton29 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton30 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton31 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton32 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton33 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton24 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton25 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton26 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton27 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton28 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton23 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton22 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton21 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton20 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton19 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton3 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton87 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton88 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton89 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton90 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton91 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton92 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton93 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton86 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton82 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton83 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton84 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton85 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton78 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton79 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton80 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton81 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton76 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton77 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton75 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton74 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton70 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton71 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton72 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton73 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton62 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton63 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton64 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton65 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton66 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton67 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton60 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton61 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton50 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton51 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton52 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton53 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton54 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton55 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton49 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton48 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton47 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton46 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton45 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton44 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton102 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton103 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton104 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton97 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton98 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton99 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton100 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton96 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton95 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton94 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton69 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton68 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton59 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton58 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton57 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton56 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton140 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton139 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton137 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton138 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton133 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton134 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton135 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton132 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton131 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton130 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton127 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton128 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton129 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton120 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton121 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton122 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton123 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton124 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton115 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton116 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton117 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton118 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton119 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton114 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton113 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton112 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton111 As CCWin.SkinControl.SkinButton
    Friend WithEvents btTHREE1 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton160 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton159 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton158 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton157 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton156 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton155 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton154 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton153 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton148 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton149 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton150 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton151 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton152 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton143 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton144 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton145 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton146 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton147 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton142 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton141 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton136 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton126 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton125 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton180 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton177 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton176 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton171 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton172 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton173 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton174 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton175 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton167 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton168 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton169 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton170 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton161 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton162 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton163 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton164 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton165 As CCWin.SkinControl.SkinButton
    ''' <summary>
    ''' btSIX0 through btSIX35 form a run of 36 buttons with numeric suffixes. They are still
    ''' separate fields, so selecting one by number needs an array or a lookup by control name.
    ''' </summary>
    Friend WithEvents btSIX0 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX35 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX34 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX33 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX32 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX31 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX30 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX29 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX28 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX27 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX26 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX25 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX24 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX23 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX22 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX21 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX20 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX19 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX18 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX17 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX16 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX15 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX14 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX13 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX12 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX11 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX10 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX9 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX8 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX7 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX6 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX5 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX4 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX3 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX2 As CCWin.SkinControl.SkinButton
    Friend WithEvents btSIX1 As CCWin.SkinControl.SkinButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SkinButton110 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton109 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton108 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton107 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton106 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton105 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton101 As CCWin.SkinControl.SkinButton
    ''' <summary>
    ''' A PictureBox keeps a reference to the Image assigned to it but does not dispose the previous
    ''' image when a new one is assigned, so disposing old images is left to the code that replaces
    ''' them.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Tab control that holds SkinTabPage1 to SkinTabPage9. SelectedIndex counts pages in the order
    ''' they sit in its TabPages collection, and that order need not match the numbers in the page
    ''' names.
    ''' </summary>
    Friend WithEvents SkinTabControl1 As CCWin.SkinControl.SkinTabControl
    Friend WithEvents SkinTabPage1 As CCWin.SkinControl.SkinTabPage
    Friend WithEvents SkinTabPage2 As CCWin.SkinControl.SkinTabPage
    Friend WithEvents SkinTabPage3 As CCWin.SkinControl.SkinTabPage
    Friend WithEvents SkinTabPage4 As CCWin.SkinControl.SkinTabPage
    Friend WithEvents SkinTabPage5 As CCWin.SkinControl.SkinTabPage
    Friend WithEvents SkinTabPage6 As CCWin.SkinControl.SkinTabPage
    Friend WithEvents SkinTabPage7 As CCWin.SkinControl.SkinTabPage
    Friend WithEvents SkinTabPage8 As CCWin.SkinControl.SkinTabPage
    Friend WithEvents SkinButton182 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton183 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton184 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinTabPage9 As CCWin.SkinControl.SkinTabPage
    ''' <summary>
    ''' Hosts the browser engine built into Windows. Navigate returns at once, and the page is only
    ''' ready when DocumentCompleted fires, which can happen more than once for pages with frames.
    ''' </summary>
    Friend WithEvents SoftStatusWeb As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' Like Timer2, Timer3 and Timerup, this timer does nothing until Enabled is set to True or
    ''' Start is called, and its Interval is measured in milliseconds.
    ''' </summary>
    Friend WithEvents SoftTimer As System.Windows.Forms.Timer
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents SkinButton178 As CCWin.SkinControl.SkinButton
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timerup As System.Windows.Forms.Timer
    Friend WithEvents SkinButton179 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton185 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton186 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton188 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton187 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton189 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton190 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton192 As CCWin.SkinControl.SkinButton
    Friend WithEvents SkinButton191 As CCWin.SkinControl.SkinButton

    ''' <summary>
    ''' Public Boolean flag that starts as False.
    ''' </summary>
    Public identywww As Boolean
    ''' <summary>
    ''' Declared without an As clause, so this is an Object field that starts as Nothing. Numeric
    ''' values stored here are boxed, and arithmetic on it is resolved at run time through late
    ''' binding, which compiles only with Option Strict Off.
    ''' </summary>
    Public mainformheight

    ''' <summary>
    ''' Also an untyped Object. Members called on whatever is stored here are bound at run time, so
    ''' a misspelled member fails only when the line executes, with MissingMemberException.
    ''' </summary>
    Public thisdrawing
    ''' <summary>
    ''' Public Integer that stays 0 until assigned.
    ''' </summary>
    Public tptm As Integer

    ''' <summary>
    ''' Window message number for device-change broadcasts. &amp;H219&amp; is a Long literal (537)
    ''' narrowed into an Integer constant; the value fits, so the constant compares directly with
    ''' Message.Msg in a window procedure.
    ''' </summary>
    Public Const WM_DEVICECHANGE As Integer = &H219&
    ''' <summary>
    ''' Event code carried in the WParam of WM_DEVICECHANGE when a device or medium has been
    ''' inserted and is available. In VB.NET &amp;H8000 is the Integer 32768, so a WParam whose
    ''' ToInt32() is 32768 matches it.
    ''' </summary>
    Public Const DBT_DEVICEARRIVAL As Integer = &H8000
    ''' <summary>
    ''' DBT_CONFIGCHANGED reports that the hardware configuration has changed, and
    ''' DBT_CONFIGCHANGECANCELED reports that a requested configuration change was cancelled.
    ''' </summary>
    Public Const DBT_CONFIGCHANGECANCELED As Integer = &H19
    Public Const DBT_CONFIGCHANGED As Integer = &H18
    Public Const DBT_CUSTOMEVENT As Integer = &H8006
    ''' <summary>
    ''' Sent before a removal to ask permission. A window refuses by returning BROADCAST_QUERY_DENY
    ''' from its window procedure, and DBT_DEVICEQUERYREMOVEFAILED is sent when any recipient
    ''' refused.
    ''' </summary>
    Public Const DBT_DEVICEQUERYREMOVE As Integer = &H8001
    Public Const DBT_DEVICEQUERYREMOVEFAILED As Integer = &H8002
    ''' <summary>
    ''' Sent after a device or medium has been removed. For this code and DBT_DEVICEARRIVAL, LParam
    ''' points to a DEV_BROADCAST_HDR structure whose device-type field distinguishes volumes, ports
    ''' and device interfaces.
    ''' </summary>
    Public Const DBT_DEVICEREMOVECOMPLETE As Integer = &H8004
    Public Const DBT_DEVICEREMOVEPENDING As Integer = &H8003
    Public Const DBT_DEVICETYPESPECIFIC As Integer = &H8005
    ''' <summary>
    ''' Sent when a device is added to or removed from the system without further detail. LParam
    ''' carries no structure for this code, so nothing should be read from it.
    ''' </summary>
    Public Const DBT_DEVNODES_CHANGED As Integer = &H7
    Public Const DBT_QUERYCHANGECONFIG As Integer = &H17
    ''' <summary>
    ''' &amp;HFFFF is 65535 as an Integer, the code used for application-defined device events.
    ''' </summary>
    Public Const DBT_USERDEFINED As Integer = &HFFFF

    ''' <summary>
    ''' Another untyped Object field that starts as Nothing.
    ''' </summary>
    Public cadvarset
    ''' <summary>
    ''' At class level, Dim declares a Private field. The array is Nothing until it is created, so
    ''' indexing it or reading its Length before then throws NullReferenceException.
    ''' </summary>
    Dim lsbtns As CCWin.SkinControl.SkinButton()
    ''' <summary>
    ''' Private Integer array, also Nothing until assigned; its length and bounds are fixed wherever
    ''' it is created.
    ''' </summary>
    Dim btnltx As Integer()

    ''' <summary>
    ''' Both fields start at 0. lstop is a 64-bit Long, so it can hold values above Integer's
    ''' 2,147,483,647, but copying such a value into lsindex raises OverflowException.
    ''' </summary>
    Dim lsindex As Integer
    Dim lstop As Long

    ''' <summary>
    ''' sday, smonth and syear are separate Integer fields that start at 0. Zero is not a valid
    ''' year, month or day, so New Date(syear, smonth, sday) called before they are set throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Dim sday As Integer
    Dim smonth As Integer
    Dim syear As Integer

    ''' <summary>
    ''' Public strings that start as Nothing. Calling instance members such as Length or Trim on
    ''' them before assignment throws, while VB functions such as Len return 0.
    ''' </summary>
    Public lgparatemp1 As String
    Public lgparatemp2 As String

    ''' <summary>
    ''' Public strings that start as Nothing; any code holding a reference to the form can read or
    ''' overwrite them.
    ''' </summary>
    Public urlv As String
    Public preinfov As String
    Public webloadinfo As String

    ''' <summary>
    ''' Four Private Object slots, each Nothing until assigned. A reference stored here keeps its
    ''' object alive for as long as the form is reachable.
    ''' </summary>
    Private objectRef1 As Object
    Private objectRef2 As Object
    Private objectRef3 As Object
    Private objectRef4 As Object

    ''' <summary>
    ''' Public String that stays Nothing until assigned.
    ''' </summary>
    Public sendcadcompara As String

    ''' <summary>
    ''' Public Integer that starts at 0.
    ''' </summary>
    Public ntim As Integer
    ''' <summary>
    ''' NetworkChange raises NetworkAddressChanged and NetworkAvailabilityChanged on thread-pool
    ''' threads, not the UI thread, so handlers that update controls must marshal through Invoke or
    ''' BeginInvoke.
    ''' </summary>
    Friend WithEvents netListener As System.Net.NetworkInformation.NetworkChange

    ''' <summary>
    ''' Private Double that starts at 0.0.
    ''' </summary>
    Dim lssolid1 As Double
    ''' <summary>
    ''' Private Integer that starts at 0.
    ''' </summary>
    Dim stateIndex As Integer

End Class
