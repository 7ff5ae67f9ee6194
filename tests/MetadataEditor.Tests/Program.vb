<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main form as a user does, on the calling thread, and runs its events.
''' </summary>
Module Program
    Function StartForm() As MetadataEditor.frm1
        Dim form As New MetadataEditor.frm1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>The simple-mode page that frm1 shows at start.</summary>
    Function SimplePage(ByVal form As MetadataEditor.frm1) As MetadataEditor.uc簡易
        Return DirectCast(form._panels.DefaultPanel, MetadataEditor.uc簡易)
    End Function
End Module
