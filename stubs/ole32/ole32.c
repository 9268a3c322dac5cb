/*
 * Stand-in for Windows' COM runtime (Ole32.dll), which Linux lacks: CoRegisterMessageFilter,
 * keeping one message filter a thread with COM's reference counting.
 */
typedef struct IUnknown IUnknown;

typedef struct {
    long (*QueryInterface)(IUnknown *self, const void *iid, void **object);
    unsigned long (*AddRef)(IUnknown *self);
    unsigned long (*Release)(IUnknown *self);
} IUnknownVtbl;

struct IUnknown {
    const IUnknownVtbl *lpVtbl;
};

static __thread IUnknown *current_filter;

/* Installs newFilter (NULL removes the filter) for the calling thread, adding a reference to it.
 * The previous filter goes to *oldFilter with its reference, or is released when oldFilter is NULL. */
long CoRegisterMessageFilter(IUnknown *newFilter, IUnknown **oldFilter)
{
    if (newFilter)
        newFilter->lpVtbl->AddRef(newFilter);
    if (oldFilter)
        *oldFilter = current_filter;
    else if (current_filter)
        current_filter->lpVtbl->Release(current_filter);
    current_filter = newFilter;
    return 0;
}
