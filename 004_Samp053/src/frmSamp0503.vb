Option Strict On
Option Explicit On

Public Class frmSamp0503

    <STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New frmSamp0503)
    End Sub

    Private Sub cmdCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalc.Click
        Dim lngNum(1) As Long

        ' Non-numeric text, or a divisor such as the starting "0" that flngMod refuses, shows its message.
        Try
            lngNum(0) = CLng(Me.txtNum1.Text)
            lngNum(1) = CLng(Me.txtNum2.Text)

            Me.txtAns.Text = CStr(flngMod(lngNum(0), lngNum(1)))
        Catch exc As System.Exception
            MessageBox.Show(exc.Message(), Me.Text, _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

End Class
