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

Module Advanced
    ''' <summary>Switches frm1 to 詳細モード with its tool button, which builds the 34 pages.</summary>
    Function StartAdvanced() As MetadataEditor.frm1
        Dim form = StartForm()
        form.tsbMode.PerformClick()
        Application.DoEvents()
        Return form
    End Function

    Function Page(Of T As MetadataEditor.ucCommon)(ByVal form As MetadataEditor.frm1) As T
        For Each p In form._panels.Panels.Values
            If TypeOf p Is T Then Return DirectCast(p, T)
        Next
        Return Nothing
    End Function
End Module
