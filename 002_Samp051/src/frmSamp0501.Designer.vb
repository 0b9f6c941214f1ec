Option Strict On
Partial Class frmSamp0501
    Inherits System.Windows.Forms.Form

    '--- Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer = Nothing

    'Dispose はフォームが破棄される前にクリーン アップを実行するために
    'Windows フォーム デザイナで必要です。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下の宣言は Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更してください。
    'コード エディタで変更しないでください。
    Friend WithEvents txtNum1 As System.Windows.Forms.TextBox
    Friend WithEvents txtNum2 As System.Windows.Forms.TextBox
    Friend WithEvents cmdCalc As System.Windows.Forms.Button
    Friend WithEvents txtAns As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtNum1 = New System.Windows.Forms.TextBox
        Me.txtNum2 = New System.Windows.Forms.TextBox
        Me.cmdCalc = New System.Windows.Forms.Button
        Me.txtAns = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtNum1
        '
        Me.txtNum1.Location = New System.Drawing.Point(24, 16)
        Me.txtNum1.Name = "txtNum1"
        Me.txtNum1.Size = New System.Drawing.Size(240, 19)
        Me.txtNum1.TabIndex = 0
        Me.txtNum1.Text = "0"
        Me.txtNum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNum2
        '
        Me.txtNum2.Location = New System.Drawing.Point(24, 40)
        Me.txtNum2.Name = "txtNum2"
        Me.txtNum2.Size = New System.Drawing.Size(240, 19)
        Me.txtNum2.TabIndex = 1
        Me.txtNum2.Text = "0"
        Me.txtNum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdCalc
        '
        Me.cmdCalc.Location = New System.Drawing.Point(112, 64)
        Me.cmdCalc.Name = "cmdCalc"
        Me.cmdCalc.Size = New System.Drawing.Size(152, 24)
        Me.cmdCalc.TabIndex = 2
        Me.cmdCalc.Text = "剰余計算"
        '
        'txtAns
        '
        Me.txtAns.Location = New System.Drawing.Point(24, 96)
        Me.txtAns.Name = "txtAns"
        Me.txtAns.ReadOnly = True
        Me.txtAns.Size = New System.Drawing.Size(240, 19)
        Me.txtAns.TabIndex = 3
        Me.txtAns.Text = "0"
        Me.txtAns.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Samp0501
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(292, 134)
        Me.Controls.Add(Me.txtAns)
        Me.Controls.Add(Me.cmdCalc)
        Me.Controls.Add(Me.txtNum2)
        Me.Controls.Add(Me.txtNum1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Samp0501"
        Me.Text = "DalnoRix 0505 Sample 01"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
