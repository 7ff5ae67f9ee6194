''' <summary>
''' User control that sets its title and category from constants and builds the common child control
''' list; its copy button fills the ucSeibiHani text with another registered panel's matching field.
''' </summary>
Public Class ucデータ品質情報_記述
    Inherits ucCommon

    Public Const CNST_TITLE As String = "適用範囲に関する情報"
    Public Const CNST_BUNRUI As String = "データの品質情報"

    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        titleValue = CNST_TITLE
        BunruiValue = CNST_BUNRUI

        Me.createChildControlCommonList()

    End Sub


    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click

        Dim ucS As ucCommon = MyBase.formPanels.Panels("データの整備範囲_整備範囲に関する情報")
        Dim uc As ucControlCommon = ucS.getChildControl("ucSeibiHani")
        ' The cast requires that child to be a ucText.
        Me.ucSeibiHani.txtText.Text = CType(uc, ucText).txtText.Text

    End Sub
End Class
