Partial Public Class frmSamp0507

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    Private Sub cmdCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalc.Click
        Dim lngNum(1) As Long
        Dim cls1 As New Samp05_5.clsSamp0505

        ' Empty or non-numeric text, or values that flngMod refuses, show their message; fractions
        ' round half to even.
        Try
            lngNum(0) = CLng(txtNum1.Text)
            lngNum(1) = CLng(txtNum2.Text)
            txtAns.Text = CStr(cls1.flngMod(lngNum(0), lngNum(1)))
        Catch exc As System.Exception
            MessageBox.Show(exc.Message(), Me.Text, _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

End Class
