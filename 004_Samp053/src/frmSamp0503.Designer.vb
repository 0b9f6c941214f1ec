Partial Class frmSamp0503
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtNum1 As System.Windows.Forms.TextBox
    Friend WithEvents txtNum2 As System.Windows.Forms.TextBox
    Friend WithEvents cmdCalc As System.Windows.Forms.Button
    Friend WithEvents txtAns As System.Windows.Forms.TextBox
    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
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
        'frmSamp0503
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(292, 134)
        Me.Controls.Add(Me.txtAns)
        Me.Controls.Add(Me.cmdCalc)
        Me.Controls.Add(Me.txtNum2)
        Me.Controls.Add(Me.txtNum1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Samp0502"
        Me.Text = "WinDev 0505 Sample 03"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
