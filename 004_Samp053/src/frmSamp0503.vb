Option Strict On
Option Explicit On

Public Class frmSamp0503

    <STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New frmSamp0503)
    End Sub

    Private Sub cmdCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalc.Click
        Dim vlngNum(1) As Long

        ' CLng throws on non-numeric text, and the starting divisor "0" makes flngMod throw.
        vlngNum(0) = CLng(Me.txtNum1.Text)
        vlngNum(1) = CLng(Me.txtNum2.Text)

        Me.txtAns.Text = CStr(flngMod(vlngNum(0), vlngNum(1)))

    End Sub

End Class
