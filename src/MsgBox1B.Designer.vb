<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MsgBox1B
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 次のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1_1B = New System.Windows.Forms.Label()
        Me.Label2_1B = New System.Windows.Forms.Label()
        Me.Button10_1B = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1_1B
        '
        Me.Label1_1B.BackColor = System.Drawing.Color.Transparent
        Me.Label1_1B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1_1B.Location = New System.Drawing.Point(16, 13)
        Me.Label1_1B.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_1B.Name = "Label1_1B"
        Me.Label1_1B.Size = New System.Drawing.Size(563, 100)
        Me.Label1_1B.TabIndex = 6
        Me.Label1_1B.Text = "Label1"
        Me.Label1_1B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_1B
        '
        Me.Label2_1B.BackColor = System.Drawing.Color.White
        Me.Label2_1B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2_1B.Location = New System.Drawing.Point(16, 132)
        Me.Label2_1B.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_1B.Name = "Label2_1B"
        Me.Label2_1B.Size = New System.Drawing.Size(563, 80)
        Me.Label2_1B.TabIndex = 7
        Me.Label2_1B.Text = "Label2"
        Me.Label2_1B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button10_1B
        '
        Me.Button10_1B.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10_1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button10_1B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10_1B.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button10_1B.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button10_1B.Location = New System.Drawing.Point(237, 245)
        Me.Button10_1B.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button10_1B.Name = "Button10_1B"
        Me.Button10_1B.Size = New System.Drawing.Size(124, 48)
        Me.Button10_1B.TabIndex = 8
        Me.Button10_1B.Text = "閉じる"
        Me.Button10_1B.UseVisualStyleBackColor = False
        '
        'MsgBox1B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(595, 312)
        Me.Controls.Add(Me.Button10_1B)
        Me.Controls.Add(Me.Label2_1B)
        Me.Controls.Add(Me.Label1_1B)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MsgBox1B"
        Me.Padding = New System.Windows.Forms.Padding(12, 13, 12, 13)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "確認"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1_1B As Label
    Friend WithEvents Label2_1B As Label
    Friend WithEvents Button10_1B As Button
End Class
