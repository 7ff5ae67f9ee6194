''' <summary>
''' Shared fixed texts; the datum sentence sets JGD2011 as reference datum.
''' </summary>
Module ModCommon
    Public Const CNST_TENKYO_ADDTEXT As String = "座標参照系の測地原子はJGD2011を指定する。JGD2011は、平成23年10月21日時点の測量法施行令（昭和24年政令第322号）第2条及び第3条を典拠とする。"
    Public Const CNST_LINK_URL As String = "http://psgsv.gsi.go.jp/koukyou/rect/index.html"
End Module
