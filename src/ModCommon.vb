''' <summary>
''' Shared fixed texts and rules; the datum sentence sets JGD2011 as reference datum.
''' </summary>
Module ModCommon
    Public Const CNST_TENKYO_ADDTEXT As String = "座標参照系の測地原子はJGD2011を指定する。JGD2011は、平成23年10月21日時点の測量法施行令（昭和24年政令第322号）第2条及び第3条を典拠とする。"
    Public Const CNST_LINK_URL As String = "http://psgsv.gsi.go.jp/koukyou/rect/index.html"

    ''' <summary>
    ''' The index of the first of 都, 道, 府 or 県 from the third character on, where a prefecture
    ''' name ends, as every prefecture name has two or three characters before its suffix:
    ''' "京都府京都市" gives 2. -1 when there is none.
    ''' </summary>
    Public Function getPrefectureEndIndex(ByVal value As String) As Integer
        Return value.IndexOfAny("都道府県".ToCharArray, Math.Min(2, value.Length))
    End Function
End Module
