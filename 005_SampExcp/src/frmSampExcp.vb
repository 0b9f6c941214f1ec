''' <summary>
''' Computes the remainder of two whole numbers typed into the form when the button is clicked,
''' showing any conversion or division error in a warning box captioned with the form's title.
''' </summary>
Public Class frmSampExcp

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub cmdCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalc.Click
        Dim Num(1) As Long      '　倍精度の整数型変数
        Dim Ans As Long
        Try
            Num(0) = CLng(txtNum1.Text)   '　数値型に変換して格納
            Num(1) = CLng(txtNum2.Text)
            ' For example, 17 and 5 give 2; a second value of zero throws DivideByZeroException,
            ' which the Catch reports.
            Ans = Num(0) Mod Num(1)
            txtAns.Text = CStr(Ans)
        Catch exc As System.Exception
            MessageBox.Show(exc.Message(), Me.Text, _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
End Class
