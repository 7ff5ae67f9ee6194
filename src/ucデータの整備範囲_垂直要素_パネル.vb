''' <summary>
''' Prefills a two-row vertical-datum grid: Tokyo Bay mean sea level with its legal basis, then a
''' placeholder row asking for free text.
''' </summary>
Public Class ucデータの整備範囲_垂直要素_パネル
    Inherits ucPanelCommon

    Public Sub New()
        InitializeComponent()

        ' Both rows must exist before their cells are set by index; column 0 holds the datum,
        ' column 1 its basis.
        DataGridView1.Rows.Add(2)
        DataGridView1.Rows(0).Cells(0).Value = "TP / H:東京湾平均海面"
        DataGridView1.Rows(0).Cells(1).Value = "1949年（昭和24年）6月3日制定の測量法" & Environment.NewLine & "（昭和24年6月3日法律第188号）"
        DataGridView1.Rows(1).Cells(0).Value = "○○ / H:離島や河川基準面等の場合は自由記述してください。"
        DataGridView1.Rows(1).Cells(1).Value = "基準面ごとに定められている根拠を自由記述してください。"

    End Sub

End Class
