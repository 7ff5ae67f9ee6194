''' <summary>
''' Shows three Japanese geodetic datums, JGD2011, JGD2000 and TD, in a three-row grid beside the
''' survey law or order that set each one. TD's entry spans two lines for two legal texts, and the
''' first column is 100 pixels wide.
''' </summary>
Public Class ucZahyoHorei

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.DataGridView1.Rows.Add(3)

        Me.DataGridView1.Rows(0).Cells(0).Value = "JGD2011"
        Me.DataGridView1.Rows(0).Cells(1).Value = "2011年（平成23年）10月21日改正の測量法施行令（昭和24年政令第322号）"

        Me.DataGridView1.Rows(1).Cells(0).Value = "JGD2000"
        Me.DataGridView1.Rows(1).Cells(1).Value = "2001年（平成13年）12月28日改正の測量法施行令（昭和24年政令第322号）"

        Me.DataGridView1.Rows(2).Cells(0).Value = "TD"
        Me.DataGridView1.Rows(2).Cells(1).Value = "1949年（昭和24年）6月3日制定の測量法（昭和24年法律第188号）及び" & Environment.NewLine & _
                                                  "1949年（昭和24年）8月31日制定の測量法施行令（昭和24年政令第322号）"
        Me.DataGridView1.Columns(0).Width = 100

    End Sub

End Class
