' Runs the application with this form as its main window, and its button opens a frmSamp0507 form
' modally.
Imports Samp05_7

Partial Public Class frmSamp0508

    Public Shared Sub Main()
        Application.Run(New frmSamp0508)
    End Sub

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub cmdDisp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDisp.Click

        Dim frmLib As New frmSamp0507
        frmLib.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        frmLib.Dispose()

    End Sub

End Class
