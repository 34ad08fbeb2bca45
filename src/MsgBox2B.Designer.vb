<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MsgBox2B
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Button_22_MsgBox2B = New Button()
        Label_1_MsgBox2B = New Label()
        Label_2_MsgBox2B = New Label()
        Button_21_MsgBox2B = New Button()
        SuspendLayout()
        ' 
        ' Button_22_MsgBox2B
        ' 
        Button_22_MsgBox2B.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Button_22_MsgBox2B.BackColor = Color.White
        Button_22_MsgBox2B.Cursor = Cursors.Hand
        Button_22_MsgBox2B.DialogResult = DialogResult.Cancel
        Button_22_MsgBox2B.Font = New Font("ＭＳ Ｐゴシック", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_22_MsgBox2B.Location = New Point(319, 245)
        Button_22_MsgBox2B.Margin = New Padding(4, 5, 4, 5)
        Button_22_MsgBox2B.Name = "Button_22_MsgBox2B"
        Button_22_MsgBox2B.Size = New Size(124, 48)
        Button_22_MsgBox2B.TabIndex = 0
        Button_22_MsgBox2B.Text = "いいえ"
        Button_22_MsgBox2B.UseVisualStyleBackColor = False
        ' 
        ' Label_1_MsgBox2B
        ' 
        Label_1_MsgBox2B.BackColor = Color.Transparent
        Label_1_MsgBox2B.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_1_MsgBox2B.Location = New Point(16, 13)
        Label_1_MsgBox2B.Margin = New Padding(4, 0, 4, 0)
        Label_1_MsgBox2B.Name = "Label_1_MsgBox2B"
        Label_1_MsgBox2B.Size = New Size(563, 78)
        Label_1_MsgBox2B.TabIndex = 4
        Label_1_MsgBox2B.Text = "Label1"
        Label_1_MsgBox2B.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_2_MsgBox2B
        ' 
        Label_2_MsgBox2B.BackColor = Color.White
        Label_2_MsgBox2B.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_2_MsgBox2B.Location = New Point(16, 117)
        Label_2_MsgBox2B.Margin = New Padding(4, 0, 4, 0)
        Label_2_MsgBox2B.Name = "Label_2_MsgBox2B"
        Label_2_MsgBox2B.Size = New Size(563, 78)
        Label_2_MsgBox2B.TabIndex = 5
        Label_2_MsgBox2B.Text = "Label2"
        Label_2_MsgBox2B.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Button_21_MsgBox2B
        ' 
        Button_21_MsgBox2B.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Button_21_MsgBox2B.BackColor = Color.White
        Button_21_MsgBox2B.Cursor = Cursors.Hand
        Button_21_MsgBox2B.DialogResult = DialogResult.Cancel
        Button_21_MsgBox2B.Font = New Font("ＭＳ Ｐゴシック", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_21_MsgBox2B.Location = New Point(157, 245)
        Button_21_MsgBox2B.Margin = New Padding(4, 5, 4, 5)
        Button_21_MsgBox2B.Name = "Button_21_MsgBox2B"
        Button_21_MsgBox2B.Size = New Size(124, 48)
        Button_21_MsgBox2B.TabIndex = 6
        Button_21_MsgBox2B.Text = "はい"
        Button_21_MsgBox2B.UseVisualStyleBackColor = False
        ' 
        ' MsgBox2B
        ' 
        AutoScaleDimensions = New SizeF(8F, 20F)
        AutoScaleMode = AutoScaleMode.Font
        CancelButton = Button_22_MsgBox2B
        ClientSize = New Size(595, 312)
        Controls.Add(Button_21_MsgBox2B)
        Controls.Add(Label_2_MsgBox2B)
        Controls.Add(Label_1_MsgBox2B)
        Controls.Add(Button_22_MsgBox2B)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Margin = New Padding(4, 5, 4, 5)
        MaximizeBox = False
        MinimizeBox = False
        Name = "MsgBox2B"
        Padding = New Padding(12, 13, 12, 13)
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        Text = "確認"
        ResumeLayout(False)
    End Sub

    Friend WithEvents Button_22_MsgBox2B As Button
    Friend WithEvents Label_1_MsgBox2B As Label
    Friend WithEvents Label_2_MsgBox2B As Label
    Friend WithEvents Button_21_MsgBox2B As Button
End Class
