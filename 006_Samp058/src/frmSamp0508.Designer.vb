Partial Public Class frmSamp0508
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents cmdDisp As System.Windows.Forms.Button
    Private Sub InitializeComponent()
        Me.cmdDisp = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdDisp
        '
        Me.cmdDisp.Location = New System.Drawing.Point(72, 32)
        Me.cmdDisp.Name = "cmdDisp"
        Me.cmdDisp.Size = New System.Drawing.Size(152, 32)
        Me.cmdDisp.TabIndex = 0
        Me.cmdDisp.Text = "画面クラスライブラリ表示"
        '
        'frmSamp0508
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(292, 110)
        Me.Controls.Add(Me.cmdDisp)
        Me.Name = "Samp0508"
        Me.Text = "WinDev 0505 Sample 08"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
