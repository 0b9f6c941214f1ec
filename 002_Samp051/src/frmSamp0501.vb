' Shows the remainder of dividing the first whole number by the second when the Calc button is
' clicked, writing it to the answer box or blanking that box for unusable input.
Option Strict On
Public Class frmSamp0501

    <STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New frmSamp0501())
    End Sub

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化を InitializeComponent の後で実行してください。

    End Sub

    Private Sub cmdCalc_Click( _
                    ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles cmdCalc.Click


        Dim Num(1) As Long

        ' Empty or non-numeric text empties the answer; CLng rounds fractional input.
        Try
            Num(0) = CLng(Me.txtNum1.Text)
            Num(1) = CLng(Me.txtNum2.Text)
        Catch exc As System.Exception
            Me.txtAns.Text = ""
            Exit Sub
        End Try

        ' A zero divisor is rejected because the subtraction loop below would never end.
        If Num(0) >= 0 And Num(1) > 0 Then
            Dim nAns As Long

            If Num(0) < Num(1) Then
                nAns = Num(0)
            Else
                ' Repeated subtraction gives the remainder, e.g. 17 and 5: 17→12→7→2, answer 2.
                While Num(0) >= Num(1)
                    Num(0) -= Num(1)
                End While
                nAns = Num(0)
            End If
            Me.txtAns.Text = CStr(nAns)
        Else
            Me.txtAns.Text = ""
        End If

    End Sub

End Class
