''' <summary>
''' 詳細モードのパネルを作成している間に表示するスプラッシュ（描画はSplashと同じ）
''' </summary>
Public Class Splash2
    Inherits Splash

    Public Sub New()
        MyBase.New()
        Me.Name = "Splash2"
        ' Label1 is looked up by name among the controls built by Splash.
        Me.Controls("Label1").Text = "詳細モードを準備中です・・・。"
    End Sub
End Class
