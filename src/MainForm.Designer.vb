Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(MainForm))
        TabControl_MainForm = New TabControl()
        TabPage_Main = New TabPage()
        Label_pVC = New Label()
        Button_VC_In = New Button()
        Button_Setake_In = New Button()
        Button_Age_In = New Button()
        PictureBox1 = New PictureBox()
        Label2 = New Label()
        Label_VC_Baldwin = New Label()
        Label_VC_JRS2001 = New Label()
        Label_VC_JRS2014 = New Label()
        Score00 = New Label()
        Score70 = New Label()
        Button_72 = New Button()
        Button_71 = New Button()
        Score60 = New Label()
        Button_62 = New Button()
        Button_61 = New Button()
        Score50 = New Label()
        Button_52 = New Button()
        Button_51 = New Button()
        Score40 = New Label()
        Button_42 = New Button()
        Button_41 = New Button()
        Score30 = New Label()
        Button_32 = New Button()
        Button_31 = New Button()
        Score20 = New Label()
        Button_22 = New Button()
        Button_21 = New Button()
        Score10 = New Label()
        Button_12 = New Button()
        Label_pVC_Baldwin = New Label()
        Label_pVC_JRS2001 = New Label()
        Label_pVC_JRS2014 = New Label()
        Label_80 = New Label()
        Label_60 = New Label()
        Label_70 = New Label()
        Label_50 = New Label()
        Label_40 = New Label()
        Button_Clear = New Button()
        Label_30 = New Label()
        Label_20 = New Label()
        Label_10 = New Label()
        Label_VC = New Label()
        Label_Setake = New Label()
        Label_Age = New Label()
        Button_11 = New Button()
        Label3 = New Label()
        Label_Baldwin = New Label()
        Label_JRS2001 = New Label()
        Label_JRS2014 = New Label()
        TabPage_HAL = New TabPage()
        Score0_HAL = New Label()
        Label_00S1 = New Label()
        Score3_HAL = New Label()
        Button32_HAL = New Button()
        Label_30S1 = New Label()
        Button31_HAL = New Button()
        Score2_HAL = New Label()
        Button22_HAL = New Button()
        Label_20S1 = New Label()
        Button21_HAL = New Button()
        Score1_HAL = New Label()
        Button12_HAL = New Button()
        Label_10S1 = New Label()
        Button11_HAL = New Button()
        Label_Coment_BSA = New Label()
        TabPage_Sansyou = New TabPage()
        Label_14_Sansyou = New Label()
        Label_12_Sansyou = New Label()
        Label_11_Sansyou = New Label()
        TextBox_31_Sansyou = New TextBox()
        Label_13_Sansyou = New Label()
        Label_22_Sansyou = New Label()
        Label_21_Sansyou = New Label()
        TabPage_About = New TabPage()
        Label_1_About = New Label()
        Label1_About = New Label()
        TabPage_Tojiru = New TabPage()
        TabControl_MainForm.SuspendLayout()
        TabPage_Main.SuspendLayout()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        TabPage_HAL.SuspendLayout()
        TabPage_Sansyou.SuspendLayout()
        TabPage_About.SuspendLayout()
        SuspendLayout()
        ' 
        ' TabControl_MainForm
        ' 
        TabControl_MainForm.Controls.Add(TabPage_Main)
        TabControl_MainForm.Controls.Add(TabPage_HAL)
        TabControl_MainForm.Controls.Add(TabPage_Sansyou)
        TabControl_MainForm.Controls.Add(TabPage_About)
        TabControl_MainForm.Controls.Add(TabPage_Tojiru)
        TabControl_MainForm.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        TabControl_MainForm.Location = New Point(-4, 1)
        TabControl_MainForm.Multiline = True
        TabControl_MainForm.Name = "TabControl_MainForm"
        TabControl_MainForm.SelectedIndex = 0
        TabControl_MainForm.Size = New Size(566, 739)
        TabControl_MainForm.TabIndex = 0
        ' 
        ' TabPage_Main
        ' 
        TabPage_Main.AutoScroll = True
        TabPage_Main.AutoScrollMargin = New Size(0, 20)
        TabPage_Main.Controls.Add(Label_pVC)
        TabPage_Main.Controls.Add(Button_VC_In)
        TabPage_Main.Controls.Add(Button_Setake_In)
        TabPage_Main.Controls.Add(Button_Age_In)
        TabPage_Main.Controls.Add(PictureBox1)
        TabPage_Main.Controls.Add(Label2)
        TabPage_Main.Controls.Add(Label_VC_Baldwin)
        TabPage_Main.Controls.Add(Label_VC_JRS2001)
        TabPage_Main.Controls.Add(Label_VC_JRS2014)
        TabPage_Main.Controls.Add(Score00)
        TabPage_Main.Controls.Add(Score70)
        TabPage_Main.Controls.Add(Button_72)
        TabPage_Main.Controls.Add(Button_71)
        TabPage_Main.Controls.Add(Score60)
        TabPage_Main.Controls.Add(Button_62)
        TabPage_Main.Controls.Add(Button_61)
        TabPage_Main.Controls.Add(Score50)
        TabPage_Main.Controls.Add(Button_52)
        TabPage_Main.Controls.Add(Button_51)
        TabPage_Main.Controls.Add(Score40)
        TabPage_Main.Controls.Add(Button_42)
        TabPage_Main.Controls.Add(Button_41)
        TabPage_Main.Controls.Add(Score30)
        TabPage_Main.Controls.Add(Button_32)
        TabPage_Main.Controls.Add(Button_31)
        TabPage_Main.Controls.Add(Score20)
        TabPage_Main.Controls.Add(Button_22)
        TabPage_Main.Controls.Add(Button_21)
        TabPage_Main.Controls.Add(Score10)
        TabPage_Main.Controls.Add(Button_12)
        TabPage_Main.Controls.Add(Label_pVC_Baldwin)
        TabPage_Main.Controls.Add(Label_pVC_JRS2001)
        TabPage_Main.Controls.Add(Label_pVC_JRS2014)
        TabPage_Main.Controls.Add(Label_80)
        TabPage_Main.Controls.Add(Label_60)
        TabPage_Main.Controls.Add(Label_70)
        TabPage_Main.Controls.Add(Label_50)
        TabPage_Main.Controls.Add(Label_40)
        TabPage_Main.Controls.Add(Button_Clear)
        TabPage_Main.Controls.Add(Label_30)
        TabPage_Main.Controls.Add(Label_20)
        TabPage_Main.Controls.Add(Label_10)
        TabPage_Main.Controls.Add(Label_VC)
        TabPage_Main.Controls.Add(Label_Setake)
        TabPage_Main.Controls.Add(Label_Age)
        TabPage_Main.Controls.Add(Button_11)
        TabPage_Main.Controls.Add(Label3)
        TabPage_Main.Controls.Add(Label_Baldwin)
        TabPage_Main.Controls.Add(Label_JRS2001)
        TabPage_Main.Controls.Add(Label_JRS2014)
        TabPage_Main.ImeMode = ImeMode.Disable
        TabPage_Main.Location = New Point(4, 25)
        TabPage_Main.Name = "TabPage_Main"
        TabPage_Main.Padding = New Padding(3)
        TabPage_Main.Size = New Size(558, 710)
        TabPage_Main.TabIndex = 0
        TabPage_Main.Text = "リスクスコアの計算"
        TabPage_Main.UseVisualStyleBackColor = True
        ' 
        ' Label_pVC
        ' 
        Label_pVC.Location = New Point(342, 502)
        Label_pVC.Name = "Label_pVC"
        Label_pVC.Size = New Size(99, 24)
        Label_pVC.TabIndex = 88
        Label_pVC.Text = "%VC"
        Label_pVC.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Button_VC_In
        ' 
        Button_VC_In.Cursor = Cursors.Hand
        Button_VC_In.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_VC_In.Location = New Point(116, 629)
        Button_VC_In.Name = "Button_VC_In"
        Button_VC_In.Size = New Size(74, 29)
        Button_VC_In.TabIndex = 87
        Button_VC_In.Text = "**"
        Button_VC_In.UseVisualStyleBackColor = True
        ' 
        ' Button_Setake_In
        ' 
        Button_Setake_In.Cursor = Cursors.Hand
        Button_Setake_In.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_Setake_In.Location = New Point(116, 579)
        Button_Setake_In.Name = "Button_Setake_In"
        Button_Setake_In.Size = New Size(74, 29)
        Button_Setake_In.TabIndex = 86
        Button_Setake_In.Text = "**"
        Button_Setake_In.UseVisualStyleBackColor = True
        ' 
        ' Button_Age_In
        ' 
        Button_Age_In.Cursor = Cursors.Hand
        Button_Age_In.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_Age_In.Location = New Point(116, 529)
        Button_Age_In.Name = "Button_Age_In"
        Button_Age_In.Size = New Size(74, 29)
        Button_Age_In.TabIndex = 85
        Button_Age_In.Text = "**"
        Button_Age_In.UseVisualStyleBackColor = True
        ' 
        ' PictureBox1
        ' 
        PictureBox1.ErrorImage = CType(resources.GetObject("PictureBox1.ErrorImage"), Image)
        PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), Image)
        PictureBox1.Location = New Point(206, 574)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(68, 37)
        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        PictureBox1.TabIndex = 84
        PictureBox1.TabStop = False
        ' 
        ' Label2
        ' 
        Label2.Location = New Point(447, 501)
        Label2.Name = "Label2"
        Label2.Size = New Size(70, 24)
        Label2.TabIndex = 78
        Label2.Text = "基準値"
        Label2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_VC_Baldwin
        ' 
        Label_VC_Baldwin.BackColor = Color.White
        Label_VC_Baldwin.BorderStyle = BorderStyle.FixedSingle
        Label_VC_Baldwin.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_VC_Baldwin.Location = New Point(447, 627)
        Label_VC_Baldwin.Name = "Label_VC_Baldwin"
        Label_VC_Baldwin.Size = New Size(70, 30)
        Label_VC_Baldwin.TabIndex = 77
        Label_VC_Baldwin.Text = "****"
        Label_VC_Baldwin.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_VC_JRS2001
        ' 
        Label_VC_JRS2001.BackColor = Color.White
        Label_VC_JRS2001.BorderStyle = BorderStyle.FixedSingle
        Label_VC_JRS2001.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_VC_JRS2001.Location = New Point(447, 579)
        Label_VC_JRS2001.Name = "Label_VC_JRS2001"
        Label_VC_JRS2001.Size = New Size(70, 30)
        Label_VC_JRS2001.TabIndex = 76
        Label_VC_JRS2001.Text = "****"
        Label_VC_JRS2001.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_VC_JRS2014
        ' 
        Label_VC_JRS2014.BackColor = Color.White
        Label_VC_JRS2014.BorderStyle = BorderStyle.FixedSingle
        Label_VC_JRS2014.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_VC_JRS2014.Location = New Point(447, 530)
        Label_VC_JRS2014.Name = "Label_VC_JRS2014"
        Label_VC_JRS2014.Size = New Size(70, 30)
        Label_VC_JRS2014.TabIndex = 75
        Label_VC_JRS2014.Text = "****"
        Label_VC_JRS2014.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Score00
        ' 
        Score00.BackColor = Color.White
        Score00.BorderStyle = BorderStyle.FixedSingle
        Score00.Font = New Font("ＭＳ Ｐゴシック", 15.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Score00.Location = New Point(324, 386)
        Score00.Name = "Score00"
        Score00.Size = New Size(69, 30)
        Score00.TabIndex = 74
        Score00.Text = "0"
        Score00.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Score70
        ' 
        Score70.BackColor = Color.White
        Score70.BorderStyle = BorderStyle.FixedSingle
        Score70.Font = New Font("ＭＳ Ｐゴシック", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Score70.Location = New Point(324, 340)
        Score70.Name = "Score70"
        Score70.Size = New Size(69, 30)
        Score70.TabIndex = 71
        Score70.Text = "0"
        Score70.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Button_72
        ' 
        Button_72.BackColor = Color.White
        Button_72.Cursor = Cursors.Hand
        Button_72.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_72.Location = New Point(410, 340)
        Button_72.Name = "Button_72"
        Button_72.Size = New Size(107, 33)
        Button_72.TabIndex = 70
        Button_72.Text = "部分切除"
        Button_72.UseVisualStyleBackColor = False
        ' 
        ' Button_71
        ' 
        Button_71.Cursor = Cursors.Hand
        Button_71.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_71.Location = New Point(195, 340)
        Button_71.Name = "Button_71"
        Button_71.Size = New Size(115, 33)
        Button_71.TabIndex = 69
        Button_71.Text = "区域切除以上"
        Button_71.UseVisualStyleBackColor = True
        ' 
        ' Score60
        ' 
        Score60.BackColor = Color.White
        Score60.BorderStyle = BorderStyle.FixedSingle
        Score60.Font = New Font("ＭＳ Ｐゴシック", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Score60.Location = New Point(324, 290)
        Score60.Name = "Score60"
        Score60.Size = New Size(69, 30)
        Score60.TabIndex = 68
        Score60.Text = "0"
        Score60.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Button_62
        ' 
        Button_62.BackColor = Color.White
        Button_62.Cursor = Cursors.Hand
        Button_62.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_62.Location = New Point(410, 290)
        Button_62.Name = "Button_62"
        Button_62.Size = New Size(107, 33)
        Button_62.TabIndex = 67
        Button_62.Text = "≦1,000 "
        Button_62.UseVisualStyleBackColor = False
        ' 
        ' Button_61
        ' 
        Button_61.Cursor = Cursors.Hand
        Button_61.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_61.Location = New Point(195, 290)
        Button_61.Name = "Button_61"
        Button_61.Size = New Size(113, 33)
        Button_61.TabIndex = 66
        Button_61.Text = ">1,000"
        Button_61.UseVisualStyleBackColor = True
        ' 
        ' Score50
        ' 
        Score50.BackColor = Color.White
        Score50.BorderStyle = BorderStyle.FixedSingle
        Score50.Font = New Font("ＭＳ Ｐゴシック", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Score50.Location = New Point(324, 240)
        Score50.Name = "Score50"
        Score50.Size = New Size(69, 30)
        Score50.TabIndex = 65
        Score50.Text = "0"
        Score50.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Button_52
        ' 
        Button_52.BackColor = Color.White
        Button_52.Cursor = Cursors.Hand
        Button_52.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_52.Location = New Point(410, 240)
        Button_52.Name = "Button_52"
        Button_52.Size = New Size(107, 33)
        Button_52.TabIndex = 64
        Button_52.Text = "なし"
        Button_52.UseVisualStyleBackColor = False
        ' 
        ' Button_51
        ' 
        Button_51.Cursor = Cursors.Hand
        Button_51.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_51.Location = New Point(195, 240)
        Button_51.Name = "Button_51"
        Button_51.Size = New Size(113, 33)
        Button_51.TabIndex = 63
        Button_51.Text = "あり"
        Button_51.UseVisualStyleBackColor = True
        ' 
        ' Score40
        ' 
        Score40.BackColor = Color.White
        Score40.BorderStyle = BorderStyle.FixedSingle
        Score40.Font = New Font("ＭＳ Ｐゴシック", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Score40.Location = New Point(324, 190)
        Score40.Name = "Score40"
        Score40.Size = New Size(69, 30)
        Score40.TabIndex = 62
        Score40.Text = "0"
        Score40.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Button_42
        ' 
        Button_42.BackColor = Color.White
        Button_42.Cursor = Cursors.Hand
        Button_42.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_42.Location = New Point(410, 190)
        Button_42.Name = "Button_42"
        Button_42.Size = New Size(107, 33)
        Button_42.TabIndex = 61
        Button_42.Text = ">80%"
        Button_42.UseVisualStyleBackColor = False
        ' 
        ' Button_41
        ' 
        Button_41.Cursor = Cursors.Hand
        Button_41.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_41.Location = New Point(195, 190)
        Button_41.Name = "Button_41"
        Button_41.Size = New Size(113, 33)
        Button_41.TabIndex = 60
        Button_41.Text = "≦80%"
        Button_41.UseVisualStyleBackColor = True
        ' 
        ' Score30
        ' 
        Score30.BackColor = Color.White
        Score30.BorderStyle = BorderStyle.FixedSingle
        Score30.Font = New Font("ＭＳ Ｐゴシック", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Score30.Location = New Point(324, 140)
        Score30.Name = "Score30"
        Score30.Size = New Size(69, 30)
        Score30.TabIndex = 59
        Score30.Text = "0"
        Score30.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Button_32
        ' 
        Button_32.BackColor = Color.White
        Button_32.Cursor = Cursors.Hand
        Button_32.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_32.Location = New Point(410, 140)
        Button_32.Name = "Button_32"
        Button_32.Size = New Size(107, 33)
        Button_32.TabIndex = 58
        Button_32.Text = "なし"
        Button_32.UseVisualStyleBackColor = False
        ' 
        ' Button_31
        ' 
        Button_31.Cursor = Cursors.Hand
        Button_31.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_31.Location = New Point(195, 140)
        Button_31.Name = "Button_31"
        Button_31.Size = New Size(113, 33)
        Button_31.TabIndex = 57
        Button_31.Text = "あり"
        Button_31.UseVisualStyleBackColor = True
        ' 
        ' Score20
        ' 
        Score20.BackColor = Color.White
        Score20.BorderStyle = BorderStyle.FixedSingle
        Score20.Font = New Font("ＭＳ Ｐゴシック", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Score20.Location = New Point(324, 90)
        Score20.Name = "Score20"
        Score20.Size = New Size(69, 30)
        Score20.TabIndex = 56
        Score20.Text = "0"
        Score20.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Button_22
        ' 
        Button_22.BackColor = Color.White
        Button_22.Cursor = Cursors.Hand
        Button_22.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_22.Location = New Point(410, 90)
        Button_22.Name = "Button_22"
        Button_22.Size = New Size(107, 33)
        Button_22.TabIndex = 55
        Button_22.Text = "なし"
        Button_22.UseVisualStyleBackColor = False
        ' 
        ' Button_21
        ' 
        Button_21.Cursor = Cursors.Hand
        Button_21.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_21.Location = New Point(195, 90)
        Button_21.Name = "Button_21"
        Button_21.Size = New Size(113, 33)
        Button_21.TabIndex = 54
        Button_21.Text = "あり"
        Button_21.UseVisualStyleBackColor = True
        ' 
        ' Score10
        ' 
        Score10.BackColor = Color.White
        Score10.BorderStyle = BorderStyle.FixedSingle
        Score10.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Score10.Location = New Point(324, 40)
        Score10.Name = "Score10"
        Score10.Size = New Size(69, 30)
        Score10.TabIndex = 53
        Score10.Text = "0"
        Score10.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Button_12
        ' 
        Button_12.BackColor = Color.White
        Button_12.Cursor = Cursors.Hand
        Button_12.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_12.Location = New Point(410, 40)
        Button_12.Name = "Button_12"
        Button_12.Size = New Size(107, 33)
        Button_12.TabIndex = 52
        Button_12.Text = "女性"
        Button_12.UseVisualStyleBackColor = False
        ' 
        ' Label_pVC_Baldwin
        ' 
        Label_pVC_Baldwin.BackColor = Color.White
        Label_pVC_Baldwin.BorderStyle = BorderStyle.FixedSingle
        Label_pVC_Baldwin.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_pVC_Baldwin.Location = New Point(342, 627)
        Label_pVC_Baldwin.Name = "Label_pVC_Baldwin"
        Label_pVC_Baldwin.Size = New Size(99, 30)
        Label_pVC_Baldwin.TabIndex = 50
        Label_pVC_Baldwin.Text = "**.*"
        Label_pVC_Baldwin.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_pVC_JRS2001
        ' 
        Label_pVC_JRS2001.BackColor = Color.White
        Label_pVC_JRS2001.BorderStyle = BorderStyle.FixedSingle
        Label_pVC_JRS2001.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_pVC_JRS2001.Location = New Point(342, 579)
        Label_pVC_JRS2001.Name = "Label_pVC_JRS2001"
        Label_pVC_JRS2001.Size = New Size(99, 30)
        Label_pVC_JRS2001.TabIndex = 49
        Label_pVC_JRS2001.Text = "**.*"
        Label_pVC_JRS2001.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_pVC_JRS2014
        ' 
        Label_pVC_JRS2014.BackColor = Color.White
        Label_pVC_JRS2014.BorderStyle = BorderStyle.FixedSingle
        Label_pVC_JRS2014.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_pVC_JRS2014.Location = New Point(342, 529)
        Label_pVC_JRS2014.Name = "Label_pVC_JRS2014"
        Label_pVC_JRS2014.Size = New Size(99, 30)
        Label_pVC_JRS2014.TabIndex = 48
        Label_pVC_JRS2014.Text = "**.*"
        Label_pVC_JRS2014.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_80
        ' 
        Label_80.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_80.ImageAlign = ContentAlignment.MiddleRight
        Label_80.Location = New Point(188, 388)
        Label_80.Name = "Label_80"
        Label_80.Size = New Size(121, 30)
        Label_80.TabIndex = 32
        Label_80.Text = "スコア "
        Label_80.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_60
        ' 
        Label_60.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_60.ImageAlign = ContentAlignment.MiddleRight
        Label_60.Location = New Point(12, 291)
        Label_60.Name = "Label_60"
        Label_60.Size = New Size(178, 30)
        Label_60.TabIndex = 29
        Label_60.Text = "KL-6値 (U/mL) ："
        Label_60.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_70
        ' 
        Label_70.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_70.ImageAlign = ContentAlignment.MiddleRight
        Label_70.Location = New Point(45, 340)
        Label_70.Name = "Label_70"
        Label_70.Size = New Size(144, 30)
        Label_70.TabIndex = 26
        Label_70.Text = "術式 ："
        Label_70.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_50
        ' 
        Label_50.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_50.ImageAlign = ContentAlignment.MiddleRight
        Label_50.Location = New Point(23, 244)
        Label_50.Name = "Label_50"
        Label_50.Size = New Size(167, 30)
        Label_50.TabIndex = 23
        Label_50.Text = "UIP/IPF ："
        Label_50.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_40
        ' 
        Label_40.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_40.ImageAlign = ContentAlignment.TopRight
        Label_40.Location = New Point(12, 192)
        Label_40.Name = "Label_40"
        Label_40.Size = New Size(178, 31)
        Label_40.TabIndex = 20
        Label_40.Text = "術前%VC ："
        Label_40.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Button_Clear
        ' 
        Button_Clear.Cursor = Cursors.Hand
        Button_Clear.Font = New Font("ＭＳ Ｐゴシック", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_Clear.Location = New Point(10, 6)
        Button_Clear.Name = "Button_Clear"
        Button_Clear.Size = New Size(43, 21)
        Button_Clear.TabIndex = 18
        Button_Clear.Text = "Clear"
        Button_Clear.UseVisualStyleBackColor = True
        Button_Clear.Visible = False
        ' 
        ' Label_30
        ' 
        Label_30.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_30.ImageAlign = ContentAlignment.TopRight
        Label_30.Location = New Point(23, 142)
        Label_30.Name = "Label_30"
        Label_30.Size = New Size(167, 31)
        Label_30.TabIndex = 15
        Label_30.Text = "急性憎悪の既往 ："
        Label_30.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_20
        ' 
        Label_20.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_20.ImageAlign = ContentAlignment.TopRight
        Label_20.Location = New Point(23, 92)
        Label_20.Name = "Label_20"
        Label_20.Size = New Size(166, 31)
        Label_20.TabIndex = 13
        Label_20.Text = "ステロイド使用の既往 ："
        Label_20.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_10
        ' 
        Label_10.Location = New Point(23, 43)
        Label_10.Name = "Label_10"
        Label_10.Size = New Size(167, 24)
        Label_10.TabIndex = 11
        Label_10.Text = "性別 ："
        Label_10.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label_VC
        ' 
        Label_VC.Location = New Point(39, 629)
        Label_VC.Name = "Label_VC"
        Label_VC.Size = New Size(71, 24)
        Label_VC.TabIndex = 10
        Label_VC.Text = "VC(mL)"
        Label_VC.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_Setake
        ' 
        Label_Setake.Location = New Point(39, 579)
        Label_Setake.Name = "Label_Setake"
        Label_Setake.Size = New Size(71, 24)
        Label_Setake.TabIndex = 6
        Label_Setake.Text = "身長(cm)"
        Label_Setake.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_Age
        ' 
        Label_Age.Location = New Point(39, 529)
        Label_Age.Name = "Label_Age"
        Label_Age.Size = New Size(71, 24)
        Label_Age.TabIndex = 4
        Label_Age.Text = "年齢"
        Label_Age.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Button_11
        ' 
        Button_11.Cursor = Cursors.Hand
        Button_11.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button_11.Location = New Point(195, 39)
        Button_11.Name = "Button_11"
        Button_11.Size = New Size(113, 33)
        Button_11.TabIndex = 0
        Button_11.Text = "男性"
        Button_11.UseVisualStyleBackColor = True
        ' 
        ' Label3
        ' 
        Label3.Location = New Point(47, 453)
        Label3.Name = "Label3"
        Label3.Size = New Size(470, 37)
        Label3.TabIndex = 80
        Label3.Text = "---------------------------------------------------------" & vbCrLf & "＊参考"
        ' 
        ' Label_Baldwin
        ' 
        Label_Baldwin.BackColor = Color.Transparent
        Label_Baldwin.Font = New Font("ＭＳ Ｐゴシック", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Baldwin.Location = New Point(280, 630)
        Label_Baldwin.Name = "Label_Baldwin"
        Label_Baldwin.Size = New Size(64, 24)
        Label_Baldwin.TabIndex = 83
        Label_Baldwin.Text = "Baldwin"
        Label_Baldwin.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_JRS2001
        ' 
        Label_JRS2001.BackColor = Color.Transparent
        Label_JRS2001.Font = New Font("ＭＳ Ｐゴシック", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_JRS2001.Location = New Point(280, 582)
        Label_JRS2001.Name = "Label_JRS2001"
        Label_JRS2001.Size = New Size(64, 24)
        Label_JRS2001.TabIndex = 82
        Label_JRS2001.Text = "JRS2001"
        Label_JRS2001.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_JRS2014
        ' 
        Label_JRS2014.BackColor = Color.Transparent
        Label_JRS2014.Font = New Font("ＭＳ Ｐゴシック", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_JRS2014.Location = New Point(280, 532)
        Label_JRS2014.Name = "Label_JRS2014"
        Label_JRS2014.Size = New Size(64, 24)
        Label_JRS2014.TabIndex = 81
        Label_JRS2014.Text = "JRS2014"
        Label_JRS2014.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' TabPage_HAL
        ' 
        TabPage_HAL.BorderStyle = BorderStyle.FixedSingle
        TabPage_HAL.Controls.Add(Score0_HAL)
        TabPage_HAL.Controls.Add(Label_00S1)
        TabPage_HAL.Controls.Add(Score3_HAL)
        TabPage_HAL.Controls.Add(Button32_HAL)
        TabPage_HAL.Controls.Add(Label_30S1)
        TabPage_HAL.Controls.Add(Button31_HAL)
        TabPage_HAL.Controls.Add(Score2_HAL)
        TabPage_HAL.Controls.Add(Button22_HAL)
        TabPage_HAL.Controls.Add(Label_20S1)
        TabPage_HAL.Controls.Add(Button21_HAL)
        TabPage_HAL.Controls.Add(Score1_HAL)
        TabPage_HAL.Controls.Add(Button12_HAL)
        TabPage_HAL.Controls.Add(Label_10S1)
        TabPage_HAL.Controls.Add(Button11_HAL)
        TabPage_HAL.Controls.Add(Label_Coment_BSA)
        TabPage_HAL.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        TabPage_HAL.ImeMode = ImeMode.Disable
        TabPage_HAL.Location = New Point(4, 25)
        TabPage_HAL.Name = "TabPage_HAL"
        TabPage_HAL.Size = New Size(558, 710)
        TabPage_HAL.TabIndex = 5
        TabPage_HAL.Text = "HALスコア"
        TabPage_HAL.UseVisualStyleBackColor = True
        ' 
        ' Score0_HAL
        ' 
        Score0_HAL.BackColor = Color.White
        Score0_HAL.BorderStyle = BorderStyle.FixedSingle
        Score0_HAL.Font = New Font("ＭＳ Ｐゴシック", 15.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Score0_HAL.Location = New Point(331, 284)
        Score0_HAL.Name = "Score0_HAL"
        Score0_HAL.Size = New Size(69, 30)
        Score0_HAL.TabIndex = 101
        Score0_HAL.Text = "0"
        Score0_HAL.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label_00S1
        ' 
        Label_00S1.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_00S1.ImageAlign = ContentAlignment.MiddleRight
        Label_00S1.Location = New Point(21, 286)
        Label_00S1.Name = "Label_00S1"
        Label_00S1.Size = New Size(296, 30)
        Label_00S1.TabIndex = 100
        Label_00S1.Text = "スコア "
        Label_00S1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Score3_HAL
        ' 
        Score3_HAL.BackColor = Color.White
        Score3_HAL.BorderStyle = BorderStyle.FixedSingle
        Score3_HAL.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Score3_HAL.Location = New Point(331, 223)
        Score3_HAL.Name = "Score3_HAL"
        Score3_HAL.Size = New Size(69, 30)
        Score3_HAL.TabIndex = 99
        Score3_HAL.Text = "＊"
        Score3_HAL.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Button32_HAL
        ' 
        Button32_HAL.BackColor = Color.White
        Button32_HAL.Cursor = Cursors.Hand
        Button32_HAL.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button32_HAL.Location = New Point(406, 223)
        Button32_HAL.Name = "Button32_HAL"
        Button32_HAL.Size = New Size(107, 33)
        Button32_HAL.TabIndex = 98
        Button32_HAL.Text = "≦222"
        Button32_HAL.UseVisualStyleBackColor = False
        ' 
        ' Label_30S1
        ' 
        Label_30S1.Location = New Point(21, 227)
        Label_30S1.Name = "Label_30S1"
        Label_30S1.Size = New Size(197, 24)
        Label_30S1.TabIndex = 97
        Label_30S1.Text = "血液検査での LDH (U/L)"
        Label_30S1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Button31_HAL
        ' 
        Button31_HAL.Cursor = Cursors.Hand
        Button31_HAL.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button31_HAL.Location = New Point(224, 223)
        Button31_HAL.Name = "Button31_HAL"
        Button31_HAL.Size = New Size(101, 33)
        Button31_HAL.TabIndex = 96
        Button31_HAL.Text = "＞222"
        Button31_HAL.UseVisualStyleBackColor = True
        ' 
        ' Score2_HAL
        ' 
        Score2_HAL.BackColor = Color.White
        Score2_HAL.BorderStyle = BorderStyle.FixedSingle
        Score2_HAL.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Score2_HAL.Location = New Point(331, 157)
        Score2_HAL.Name = "Score2_HAL"
        Score2_HAL.Size = New Size(69, 30)
        Score2_HAL.TabIndex = 95
        Score2_HAL.Text = "＊"
        Score2_HAL.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Button22_HAL
        ' 
        Button22_HAL.BackColor = Color.White
        Button22_HAL.Cursor = Cursors.Hand
        Button22_HAL.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button22_HAL.Location = New Point(406, 157)
        Button22_HAL.Name = "Button22_HAL"
        Button22_HAL.Size = New Size(107, 33)
        Button22_HAL.TabIndex = 94
        Button22_HAL.Text = "≦75 歳"
        Button22_HAL.UseVisualStyleBackColor = False
        ' 
        ' Label_20S1
        ' 
        Label_20S1.Location = New Point(21, 161)
        Label_20S1.Name = "Label_20S1"
        Label_20S1.Size = New Size(197, 24)
        Label_20S1.TabIndex = 93
        Label_20S1.Text = "年齢"
        Label_20S1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Button21_HAL
        ' 
        Button21_HAL.Cursor = Cursors.Hand
        Button21_HAL.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button21_HAL.Location = New Point(224, 157)
        Button21_HAL.Name = "Button21_HAL"
        Button21_HAL.Size = New Size(101, 33)
        Button21_HAL.TabIndex = 92
        Button21_HAL.Text = "＞75 歳"
        Button21_HAL.UseVisualStyleBackColor = True
        ' 
        ' Score1_HAL
        ' 
        Score1_HAL.BackColor = Color.White
        Score1_HAL.BorderStyle = BorderStyle.FixedSingle
        Score1_HAL.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Score1_HAL.Location = New Point(331, 96)
        Score1_HAL.Name = "Score1_HAL"
        Score1_HAL.Size = New Size(69, 30)
        Score1_HAL.TabIndex = 91
        Score1_HAL.Text = "＊"
        Score1_HAL.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Button12_HAL
        ' 
        Button12_HAL.BackColor = Color.White
        Button12_HAL.Cursor = Cursors.Hand
        Button12_HAL.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button12_HAL.Location = New Point(406, 96)
        Button12_HAL.Name = "Button12_HAL"
        Button12_HAL.Size = New Size(107, 33)
        Button12_HAL.TabIndex = 90
        Button12_HAL.Text = "なし"
        Button12_HAL.UseVisualStyleBackColor = False
        ' 
        ' Label_10S1
        ' 
        Label_10S1.Location = New Point(21, 100)
        Label_10S1.Name = "Label_10S1"
        Label_10S1.Size = New Size(197, 24)
        Label_10S1.TabIndex = 89
        Label_10S1.Text = "胸部 CT での蜂巣肺の所見"
        Label_10S1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Button11_HAL
        ' 
        Button11_HAL.Cursor = Cursors.Hand
        Button11_HAL.Font = New Font("ＭＳ Ｐゴシック", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Button11_HAL.Location = New Point(224, 96)
        Button11_HAL.Name = "Button11_HAL"
        Button11_HAL.Size = New Size(101, 33)
        Button11_HAL.TabIndex = 88
        Button11_HAL.Text = "あり"
        Button11_HAL.UseVisualStyleBackColor = True
        ' 
        ' Label_Coment_BSA
        ' 
        Label_Coment_BSA.Font = New Font("ＭＳ Ｐゴシック", 14.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_Coment_BSA.Location = New Point(167, 13)
        Label_Coment_BSA.Name = "Label_Coment_BSA"
        Label_Coment_BSA.Size = New Size(280, 31)
        Label_Coment_BSA.TabIndex = 87
        Label_Coment_BSA.Text = "間質性肺炎の急性増悪予測"
        Label_Coment_BSA.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' TabPage_Sansyou
        ' 
        TabPage_Sansyou.BackColor = Color.White
        TabPage_Sansyou.Controls.Add(Label_14_Sansyou)
        TabPage_Sansyou.Controls.Add(Label_12_Sansyou)
        TabPage_Sansyou.Controls.Add(Label_11_Sansyou)
        TabPage_Sansyou.Controls.Add(TextBox_31_Sansyou)
        TabPage_Sansyou.Controls.Add(Label_13_Sansyou)
        TabPage_Sansyou.Controls.Add(Label_22_Sansyou)
        TabPage_Sansyou.Controls.Add(Label_21_Sansyou)
        TabPage_Sansyou.Location = New Point(4, 25)
        TabPage_Sansyou.Name = "TabPage_Sansyou"
        TabPage_Sansyou.Size = New Size(558, 710)
        TabPage_Sansyou.TabIndex = 4
        TabPage_Sansyou.Text = "参照"
        ' 
        ' Label_14_Sansyou
        ' 
        Label_14_Sansyou.BackColor = Color.White
        Label_14_Sansyou.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_14_Sansyou.Location = New Point(12, 326)
        Label_14_Sansyou.Name = "Label_14_Sansyou"
        Label_14_Sansyou.Size = New Size(527, 60)
        Label_14_Sansyou.TabIndex = 13
        Label_14_Sansyou.Text = "●HAL スコア: 3 つの項目で間質性肺炎の急性増悪を予測" & vbCrLf & "   報道発表　浜松医科大学" & vbCrLf & "   https://www.hama-med.ac.jp/mt_files/f010fa1d2be0f26f7908e5978" & "7bd5a38.pdf"
        ' 
        ' Label_12_Sansyou
        ' 
        Label_12_Sansyou.BackColor = Color.White
        Label_12_Sansyou.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_12_Sansyou.Location = New Point(12, 124)
        Label_12_Sansyou.Name = "Label_12_Sansyou"
        Label_12_Sansyou.Size = New Size(527, 101)
        Label_12_Sansyou.TabIndex = 12
        Label_12_Sansyou.Text = resources.GetString("Label_12_Sansyou.Text")
        ' 
        ' Label_11_Sansyou
        ' 
        Label_11_Sansyou.BackColor = Color.White
        Label_11_Sansyou.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_11_Sansyou.Location = New Point(12, 19)
        Label_11_Sansyou.Name = "Label_11_Sansyou"
        Label_11_Sansyou.Size = New Size(527, 87)
        Label_11_Sansyou.TabIndex = 11
        Label_11_Sansyou.Text = resources.GetString("Label_11_Sansyou.Text")
        ' 
        ' TextBox_31_Sansyou
        ' 
        TextBox_31_Sansyou.BackColor = Color.White
        TextBox_31_Sansyou.BorderStyle = BorderStyle.None
        TextBox_31_Sansyou.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        TextBox_31_Sansyou.Location = New Point(12, 554)
        TextBox_31_Sansyou.Multiline = True
        TextBox_31_Sansyou.Name = "TextBox_31_Sansyou"
        TextBox_31_Sansyou.Size = New Size(527, 71)
        TextBox_31_Sansyou.TabIndex = 10
        TextBox_31_Sansyou.Text = "●BaldwinEF,CournandA,RichardsDW." & vbCrLf & "  Pulmonary insufficiency. I. Physiological classification, clinical met" &
    "hods of analysis,standard values in normal subjects." & vbCrLf & "  Medicine 1948 S" &
    "ep;27(3):243-78."
        ' 
        ' Label_13_Sansyou
        ' 
        Label_13_Sansyou.BackColor = Color.White
        Label_13_Sansyou.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_13_Sansyou.Location = New Point(12, 240)
        Label_13_Sansyou.Name = "Label_13_Sansyou"
        Label_13_Sansyou.Size = New Size(527, 66)
        Label_13_Sansyou.TabIndex = 8
        Label_13_Sansyou.Text = resources.GetString("Label_13_Sansyou.Text")
        ' 
        ' Label_22_Sansyou
        ' 
        Label_22_Sansyou.BackColor = Color.White
        Label_22_Sansyou.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_22_Sansyou.Location = New Point(12, 481)
        Label_22_Sansyou.Name = "Label_22_Sansyou"
        Label_22_Sansyou.Size = New Size(527, 52)
        Label_22_Sansyou.TabIndex = 6
        Label_22_Sansyou.Text = "●日本人のスパイログラムと動脈血液ガス分圧基準値" & vbCrLf & "　 日本呼吸器学会肺生理専門委員会" & vbCrLf & "   https://www.jrs.Or.jp/activities/guidelines/file/0390" & "50000j.pdf"
        ' 
        ' Label_21_Sansyou
        ' 
        Label_21_Sansyou.BackColor = Color.White
        Label_21_Sansyou.Font = New Font("ＭＳ Ｐゴシック", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label_21_Sansyou.Location = New Point(12, 403)
        Label_21_Sansyou.Name = "Label_21_Sansyou"
        Label_21_Sansyou.Size = New Size(527, 46)
        Label_21_Sansyou.TabIndex = 5
        Label_21_Sansyou.Text = "●LMS法による日本人のスパイロメトリー新基準値" & vbCrLf & "  日本呼吸器学会肺生理専門委員会" & vbCrLf & "   https://www.jrs.or.jp/activities/guideline" & "s/statement/20220428151435.html"
        ' 
        ' TabPage_About
        ' 
        TabPage_About.BackColor = Color.White
        TabPage_About.Controls.Add(Label_1_About)
        TabPage_About.Controls.Add(Label1_About)
        TabPage_About.Location = New Point(4, 25)
        TabPage_About.Name = "TabPage_About"
        TabPage_About.Padding = New Padding(3)
        TabPage_About.Size = New Size(558, 710)
        TabPage_About.TabIndex = 1
        TabPage_About.Text = "About"
        ' 
        ' Label_1_About
        ' 
        Label_1_About.Location = New Point(26, 21)
        Label_1_About.Name = "Label_1_About"
        Label_1_About.Size = New Size(490, 362)
        Label_1_About.TabIndex = 2
        Label_1_About.Text = resources.GetString("Label_1_About.Text")
        ' 
        ' Label1_About
        ' 
        Label1_About.Location = New Point(26, 383)
        Label1_About.Name = "Label1_About"
        Label1_About.Size = New Size(490, 75)
        Label1_About.TabIndex = 1
        Label1_About.Text = " ・SAMPLE - WORKS" & vbCrLf & "    https://www.sample-works.example/" & vbCrLf & "" & vbCrLf & "    ----------------------------------------------------" & vbCrLf & "" & vbCrLf
        ' 
        ' TabPage_Tojiru
        ' 
        TabPage_Tojiru.Location = New Point(4, 25)
        TabPage_Tojiru.Name = "TabPage_Tojiru"
        TabPage_Tojiru.Size = New Size(558, 710)
        TabPage_Tojiru.TabIndex = 2
        TabPage_Tojiru.Text = "閉じる"
        TabPage_Tojiru.UseVisualStyleBackColor = True
        ' 
        ' MainForm
        ' 
        AutoScaleDimensions = New SizeF(6F, 12F)
        AutoScaleMode = AutoScaleMode.Font
        AutoScroll = True
        ClientSize = New Size(564, 745)
        Controls.Add(TabControl_MainForm)
        Name = "MainForm"
        ShowIcon = False
        Text = "術後間質性肺炎の急性憎悪リスクスコア 推算"
        TabControl_MainForm.ResumeLayout(False)
        TabPage_Main.ResumeLayout(False)
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        TabPage_HAL.ResumeLayout(False)
        TabPage_Sansyou.ResumeLayout(False)
        TabPage_Sansyou.PerformLayout()
        TabPage_About.ResumeLayout(False)
        ResumeLayout(False)
    End Sub
End Class
