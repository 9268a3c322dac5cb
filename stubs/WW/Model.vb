' Stand-in for the CAD library's drawing model (WW.Cad.Model), which no registry serves:
' a model holds its layer and text style tables, one layout with its entities, and the
' objects (image definitions and their reactors) that entities link to by handle.
Imports WW.Cad.IO
Imports WW.Cad.Model.Entities
Imports WW.Cad.Model.Tables
Imports WW.Math

Namespace WW.Cad.Model

    ''' <summary>Anything of the drawing that has a handle.</summary>
    Public MustInherit Class DxfHandledObject
        Public Property Handle As ULong
    End Class

    ''' <summary>A non-graphical object, registered with its model (and given a handle) when created.</summary>
    Public MustInherit Class DxfObject
        Inherits DxfHandledObject

        Protected Sub New(model As DxfModel)
            model.Objects.Add(Me)
            model.AssignHandle(Me)
        End Sub
    End Class

    ''' <summary>The picture file that image entities show.</summary>
    Public Class ImageDefinition
        Inherits DxfObject

        Public Property FileName As String

        Public Sub New(model As DxfModel)
            MyBase.New(model)
        End Sub
    End Class

    ''' <summary>Ties an image entity to its image definition.</summary>
    Public Class ImageReactor
        Inherits DxfObject

        Public Property ImageDefinitionHandle As ULong

        Public Sub New(model As DxfModel)
            MyBase.New(model)
        End Sub
    End Class

    Public Class DxfLayout
        Public ReadOnly Property Entities As DxfEntityCollection

        Friend Sub New(model As DxfModel)
            Entities = New DxfEntityCollection(model)
        End Sub
    End Class

    ''' <summary>A table of named records, such as the layers or the text styles.</summary>
    Public Class DxfTableRecordCollection(Of T As DxfTableRecord)
        Inherits List(Of T)

        Public Overloads Function IndexOf(name As String) As Integer
            Return FindIndex(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function
    End Class

    Public Class DxfModel
        Private nextHandle As ULong = 1

        Public ReadOnly Property Layers As New DxfTableRecordCollection(Of DxfLayer)
        Public ReadOnly Property TextStyles As New DxfTableRecordCollection(Of DxfTextStyle)
        Public ReadOnly Property Objects As New List(Of DxfObject)
        Public ReadOnly Property ActiveLayout As DxfLayout

        ''' <summary>Raised when an entity asks its views to update.</summary>
        Public Event Updated As EventHandler

        Public Sub New()
            ActiveLayout = New DxfLayout(Me)
        End Sub

        Friend Sub OnUpdated()
            RaiseEvent Updated(Me, EventArgs.Empty)
        End Sub

        ''' <summary>A model is the root of its drawing: its parent is the model itself.</summary>
        Public ReadOnly Property Parent As DxfModel
            Get
                Return Me
            End Get
        End Property

        ''' <summary>The entities that are selected (highlighted) now.</summary>
        Public ReadOnly Property Selection As List(Of DxfEntity)
            Get
                Return ActiveLayout.Entities.Where(Function(e) e.selected).ToList()
            End Get
        End Property

        ''' <summary>The box that the entities span.</summary>
        Public ReadOnly Property Bounds As Bounds3D
            Get
                Dim b As New Bounds3D()
                For Each entity In ActiveLayout.Entities
                    entity.AddToBounds(b)
                Next
                Return b
            End Get
        End Property

        Friend Sub AssignHandle(o As DxfHandledObject)
            If o.Handle = 0 Then o.Handle = nextHandle
            nextHandle = System.Math.Max(nextHandle, o.Handle + 1UL)
        End Sub

        ''' <summary>Completes the model for saving: the default layer "0" and style "Standard",
        ''' every entity on a layer, and a handle for everything.</summary>
        Public Sub Create()
            Dim layer0 As DxfLayer = GetLayer("0")
            GetTextStyle("Standard")
            For Each entity In ActiveLayout.Entities
                If entity.Layer Is Nothing Then entity.Layer = layer0
                AssignHandle(entity)
            Next
        End Sub

        ''' <summary>The layer of that name, added to the table when it is missing.</summary>
        Friend Function GetLayer(name As String) As DxfLayer
            Return GetRecord(Layers, name, Function(n) New DxfLayer(n))
        End Function

        ''' <summary>The text style of that name, added to the table when it is missing.</summary>
        Friend Function GetTextStyle(name As String) As DxfTextStyle
            Return GetRecord(TextStyles, name, Function(n) New DxfTextStyle(n))
        End Function

        Private Function GetRecord(Of T As DxfTableRecord)(table As DxfTableRecordCollection(Of T), name As String, create As Func(Of String, T)) As T
            Dim i As Integer = table.IndexOf(name)
            If i >= 0 Then Return table(i)
            Dim record As T = create(name)
            table.Add(record)
            AssignHandle(record)
            Return record
        End Function

        Public Shared Function Load(reader As DxfReader) As DxfModel
            Return reader.Read()
        End Function

        Public Shared Sub Save(filename As String, model As DxfModel)
            DxfWriter.Write(filename, model)
        End Sub
    End Class

End Namespace

Namespace WW.Cad.Model.Tables

    ''' <summary>A named record of a table.</summary>
    Public MustInherit Class DxfTableRecord
        Inherits DxfHandledObject

        Public Property Name As String

        Protected Sub New(name As String)
            Me.Name = name
        End Sub

        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Class

    Public Class DxfLayer
        Inherits DxfTableRecord

        Public Sub New(name As String)
            MyBase.New(name)
        End Sub
    End Class

    Public Class DxfTextStyle
        Inherits DxfTableRecord

        Public Property FontFileName As String = "txt"

        Public Sub New(name As String)
            MyBase.New(name)
        End Sub
    End Class

End Namespace
