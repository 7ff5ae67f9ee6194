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

Module Dialogs
    ''' <summary>
    ''' Answers the modal windows that the program opens next, one answer each, in order. Each
    ''' answer gets the window and says what the user does in it; its text is kept in Seen.
    ''' </summary>
    Public Seen As New List(Of String)

    Sub Answer(ParamArray answers() As Action(Of Form))
        Dim queue As New Queue(Of Action(Of Form))(answers)
        Dim timer As New Timer With {.Interval = 50}
        Dim answered As Form = Nothing
        Seen.Clear()
        AddHandler timer.Tick,
            Sub()
                ' The newest modal window is the one in front, e.g. a message box over a file dialog.
                Dim shown = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                If shown Is Nothing OrElse shown Is answered Then Exit Sub
                answered = shown
                Seen.Add(shown.Text & ": " & Message(shown) & Texts(shown))
                ' Answered after this tick returns, so that a window opened by the answer gets its turn.
                Dim answer = queue.Dequeue()
                shown.BeginInvoke(Sub() answer(shown))
                If queue.Count = 0 Then timer.Stop()
            End Sub
        timer.Start()
    End Sub

    ''' <summary>The message of a MessageBox, which Mono draws instead of showing it in a control.</summary>
    Function Message(ByVal f As Form) As String
        Dim s = ""
        For Each field In f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
            If field.FieldType Is GetType(String) Then s &= field.GetValue(f) & " "
        Next
        Return s
    End Function

    Function Texts(ByVal c As Control) As String
        Dim s = ""
        For Each k As Control In c.Controls
            s &= k.Text & " " & Texts(k)
        Next
        Return s
    End Function

    ''' <summary>Presses the button whose text starts with the given text.</summary>
    Function Press(ByVal text As String) As Action(Of Form)
        Return Sub(f) Find(f, text).PerformClick()
    End Function

    Private Function Find(ByVal c As Control, ByVal text As String) As Button
        For Each k As Control In c.Controls
            If TypeOf k Is Button AndAlso k.Visible AndAlso k.Text.StartsWith(text) Then Return DirectCast(k, Button)
            Dim b = Find(k, text)
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function
End Module

Module Documents
    ''' <summary>Fills the required fields of the pages that 詳細モード always checks.</summary>
    Sub FillAdvanced(ByVal form As MetadataEditor.frm1)
        Dim basic = Page(Of MetadataEditor.uc概要_基本情報)(form)
        basic.ucTitle.txtText.Text = "空間データA"
        basic.UcYoyaku.txtText.Text = "要約"
        basic.UcDateOnly1.txtYear.Text = "2024" : basic.UcDateOnly1.txtMonth.Text = "3" : basic.UcDateOnly1.txtDay.Text = "5"
        Dim area = Area1(form)
        area.ucWest.txtText.Text = "139.5" : area.ucEast.txtText.Text = "139.9"
        area.ucSouth.txtText.Text = "35.5" : area.ucNorth.txtText.Text = "35.8"
        area.UcZahyokei2.cmbCombo.SelectedIndex = 1
        area.ucTitle2.cmbCombo.SelectedItem = "測量法施行令"
        Page(Of MetadataEditor.ucお問合せ先_メタデータのお問合せ先)(form).Ucお問合せ先_メタデータのお問合せ先_パネル1.ucSosikimei.txtText.Text = "国土地理院"
    End Sub

    Function Area1(ByVal form As MetadataEditor.frm1) As MetadataEditor.ucデータの整備範囲_整備範囲の緯度経度_パネル
        Return Page(Of MetadataEditor.ucデータの整備範囲_整備範囲の緯度経度)(form).Ucデータの整備範囲_整備範囲の緯度経度_パネル1
    End Function

    ''' <summary>The document that frm1 edits.</summary>
    Function Doc(ByVal form As MetadataEditor.frm1) As MetadataEditor.clsXmlDocment
        Return DirectCast(GetType(MetadataEditor.frm1).GetField("_xmlDoc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), MetadataEditor.clsXmlDocment)
    End Function
End Module

Module Files
    ''' <summary>In Mono's file dialog: picks the file type, types the path and presses Open or Save.</summary>
    Function ChooseFile(ByVal path As String, Optional ByVal fileType As Integer = 0) As Action(Of Form)
        Return Sub(f)
                   Dim boxes = f.Controls.OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox)).ToArray()
                   boxes(0).SelectedIndex = fileType
                   boxes(1).Text = path
                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
               End Sub
    End Function

    Function TempPath(ByVal name As String) As String
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "metadataeditor-tests")
        IO.Directory.CreateDirectory(dir)
        Dim path = IO.Path.Combine(dir, name)
        If IO.File.Exists(path) Then IO.File.Delete(path)
        Return path
    End Function

    ''' <summary>Types 作業名 on the simple page as a user does: focus in, type, focus out.</summary>
    Sub TypeTitle(ByVal form As MetadataEditor.frm1)
        Dim page = SimplePage(form)
        page.ucTxtTitle.txtText.Focus()
        page.ucTxtTitle.txtText.Text = "作業A"
        page.ucMetaDataName.txtText.Focus()
        Application.DoEvents()
    End Sub

    ''' <summary>Fills the simple page so that its check passes.</summary>
    Sub FillSimple(ByVal form As MetadataEditor.frm1)
        Dim page = SimplePage(form)
        page.ucMetaDataName.txtText.Text = "A-1"
        page.ucTxtTitle.txtText.Text = "作業A"
        page.ucTxtYoyaku.txtText.Text = "要約"
        page.ucDate.txtYear.Text = "2024" : page.ucDate.txtMonth.Text = "3" : page.ucDate.txtDay.Text = "5"
        page.ucSosikimei.txtText.Text = "国土地理院"
        page.UcTEL.txtText.Text = "029-864-1111"
        page.UcCity1.txtText.Text = "茨城県つくば市"
    End Sub
End Module
