<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTest
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTest))
        Me.Img = New System.Windows.Forms.ImageList(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Img2 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnReturn = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.btn1 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btn4 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.btn10 = New System.Windows.Forms.Button
        Me.btn9 = New System.Windows.Forms.Button
        Me.btn8 = New System.Windows.Forms.Button
        Me.btn7 = New System.Windows.Forms.Button
        Me.btn6 = New System.Windows.Forms.Button
        Me.LB = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PicA10 = New System.Windows.Forms.PictureBox
        Me.PicA9 = New System.Windows.Forms.PictureBox
        Me.PicA8 = New System.Windows.Forms.PictureBox
        Me.PicA7 = New System.Windows.Forms.PictureBox
        Me.PicA6 = New System.Windows.Forms.PictureBox
        Me.PicA5 = New System.Windows.Forms.PictureBox
        Me.PicA4 = New System.Windows.Forms.PictureBox
        Me.PicA3 = New System.Windows.Forms.PictureBox
        Me.PicA2 = New System.Windows.Forms.PictureBox
        Me.PicA1 = New System.Windows.Forms.PictureBox
        Me.Pic1 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        CType(Me.PicA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Img
        '
        Me.Img.ImageStream = CType(resources.GetObject("Img.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Img.TransparentColor = System.Drawing.Color.Transparent
        Me.Img.Images.SetKeyName(0, "a1.gif")
        Me.Img.Images.SetKeyName(1, "a2.gif")
        Me.Img.Images.SetKeyName(2, "a3.gif")
        Me.Img.Images.SetKeyName(3, "a4.gif")
        Me.Img.Images.SetKeyName(4, "a5.gif")
        Me.Img.Images.SetKeyName(5, "a6.gif")
        Me.Img.Images.SetKeyName(6, "a7.gif")
        Me.Img.Images.SetKeyName(7, "a8.gif")
        Me.Img.Images.SetKeyName(8, "a9.gif")
        Me.Img.Images.SetKeyName(9, "aa.gif")
        Me.Img.Images.SetKeyName(10, "an1.gif")
        Me.Img.Images.SetKeyName(11, "an2.gif")
        Me.Img.Images.SetKeyName(12, "an3.gif")
        Me.Img.Images.SetKeyName(13, "an4.gif")
        Me.Img.Images.SetKeyName(14, "an5.gif")
        Me.Img.Images.SetKeyName(15, "an6.gif")
        Me.Img.Images.SetKeyName(16, "an7.gif")
        Me.Img.Images.SetKeyName(17, "an8.gif")
        Me.Img.Images.SetKeyName(18, "an9.gif")
        Me.Img.Images.SetKeyName(19, "ana.gif")
        Me.Img.Images.SetKeyName(20, "b1.gif")
        Me.Img.Images.SetKeyName(21, "b2.gif")
        Me.Img.Images.SetKeyName(22, "b3.gif")
        Me.Img.Images.SetKeyName(23, "b4.gif")
        Me.Img.Images.SetKeyName(24, "b5.gif")
        Me.Img.Images.SetKeyName(25, "b6.gif")
        Me.Img.Images.SetKeyName(26, "b7.gif")
        Me.Img.Images.SetKeyName(27, "b8.gif")
        Me.Img.Images.SetKeyName(28, "b9.gif")
        Me.Img.Images.SetKeyName(29, "ba.gif")
        Me.Img.Images.SetKeyName(30, "c1.gif")
        Me.Img.Images.SetKeyName(31, "c2.gif")
        Me.Img.Images.SetKeyName(32, "c3.gif")
        Me.Img.Images.SetKeyName(33, "c4.gif")
        Me.Img.Images.SetKeyName(34, "c5.gif")
        Me.Img.Images.SetKeyName(35, "c6.gif")
        Me.Img.Images.SetKeyName(36, "c7.gif")
        Me.Img.Images.SetKeyName(37, "c8.gif")
        Me.Img.Images.SetKeyName(38, "c9.gif")
        Me.Img.Images.SetKeyName(39, "ca.gif")
        Me.Img.Images.SetKeyName(40, "fi1.gif")
        Me.Img.Images.SetKeyName(41, "fi2.gif")
        Me.Img.Images.SetKeyName(42, "fi3.gif")
        Me.Img.Images.SetKeyName(43, "fi4.gif")
        Me.Img.Images.SetKeyName(44, "fi5.gif")
        Me.Img.Images.SetKeyName(45, "fi6.gif")
        Me.Img.Images.SetKeyName(46, "fi7.gif")
        Me.Img.Images.SetKeyName(47, "fi8.gif")
        Me.Img.Images.SetKeyName(48, "fi9.gif")
        Me.Img.Images.SetKeyName(49, "fia.gif")
        Me.Img.Images.SetKeyName(50, "fl1.gif")
        Me.Img.Images.SetKeyName(51, "fl2.gif")
        Me.Img.Images.SetKeyName(52, "fl3.gif")
        Me.Img.Images.SetKeyName(53, "fl4.gif")
        Me.Img.Images.SetKeyName(54, "fl5.gif")
        Me.Img.Images.SetKeyName(55, "fl6.gif")
        Me.Img.Images.SetKeyName(56, "fl7.gif")
        Me.Img.Images.SetKeyName(57, "fl8.gif")
        Me.Img.Images.SetKeyName(58, "fl9.gif")
        Me.Img.Images.SetKeyName(59, "fla.gif")
        Me.Img.Images.SetKeyName(60, "f1.gif")
        Me.Img.Images.SetKeyName(61, "f2.gif")
        Me.Img.Images.SetKeyName(62, "f3.gif")
        Me.Img.Images.SetKeyName(63, "f4.gif")
        Me.Img.Images.SetKeyName(64, "f5.gif")
        Me.Img.Images.SetKeyName(65, "f6.gif")
        Me.Img.Images.SetKeyName(66, "f7.gif")
        Me.Img.Images.SetKeyName(67, "f8.gif")
        Me.Img.Images.SetKeyName(68, "f9.gif")
        Me.Img.Images.SetKeyName(69, "fa.gif")
        Me.Img.Images.SetKeyName(70, "l1.gif")
        Me.Img.Images.SetKeyName(71, "l2.gif")
        Me.Img.Images.SetKeyName(72, "l3.gif")
        Me.Img.Images.SetKeyName(73, "l4.gif")
        Me.Img.Images.SetKeyName(74, "l5.gif")
        Me.Img.Images.SetKeyName(75, "l6.gif")
        Me.Img.Images.SetKeyName(76, "l7.gif")
        Me.Img.Images.SetKeyName(77, "l8.gif")
        Me.Img.Images.SetKeyName(78, "l9.gif")
        Me.Img.Images.SetKeyName(79, "la.gif")
        Me.Img.Images.SetKeyName(80, "p1.gif")
        Me.Img.Images.SetKeyName(81, "p2.gif")
        Me.Img.Images.SetKeyName(82, "p3.gif")
        Me.Img.Images.SetKeyName(83, "p4.gif")
        Me.Img.Images.SetKeyName(84, "p5.gif")
        Me.Img.Images.SetKeyName(85, "p6.gif")
        Me.Img.Images.SetKeyName(86, "p7.gif")
        Me.Img.Images.SetKeyName(87, "p8.gif")
        Me.Img.Images.SetKeyName(88, "p9.gif")
        Me.Img.Images.SetKeyName(89, "pa.gif")
        Me.Img.Images.SetKeyName(90, "P1.gif")
        Me.Img.Images.SetKeyName(91, "P2.gif")
        Me.Img.Images.SetKeyName(92, "P3.gif")
        Me.Img.Images.SetKeyName(93, "P4.gif")
        Me.Img.Images.SetKeyName(94, "P5.gif")
        Me.Img.Images.SetKeyName(95, "P6.gif")
        Me.Img.Images.SetKeyName(96, "P7.gif")
        Me.Img.Images.SetKeyName(97, "P8.gif")
        Me.Img.Images.SetKeyName(98, "P9.gif")
        Me.Img.Images.SetKeyName(99, "Pa.gif")
        Me.Img.Images.SetKeyName(100, "s1.gif")
        Me.Img.Images.SetKeyName(101, "s2.gif")
        Me.Img.Images.SetKeyName(102, "s3.gif")
        Me.Img.Images.SetKeyName(103, "s4.gif")
        Me.Img.Images.SetKeyName(104, "s5.gif")
        Me.Img.Images.SetKeyName(105, "s6.gif")
        Me.Img.Images.SetKeyName(106, "s7.gif")
        Me.Img.Images.SetKeyName(107, "s8.gif")
        Me.Img.Images.SetKeyName(108, "s9.gif")
        Me.Img.Images.SetKeyName(109, "sa.gif")
        Me.Img.Images.SetKeyName(110, "t1.gif")
        Me.Img.Images.SetKeyName(111, "t2.gif")
        Me.Img.Images.SetKeyName(112, "t3.gif")
        Me.Img.Images.SetKeyName(113, "t4.gif")
        Me.Img.Images.SetKeyName(114, "t5.gif")
        Me.Img.Images.SetKeyName(115, "t6.gif")
        Me.Img.Images.SetKeyName(116, "t7.gif")
        Me.Img.Images.SetKeyName(117, "t8.gif")
        Me.Img.Images.SetKeyName(118, "t9.gif")
        Me.Img.Images.SetKeyName(119, "ta.gif")
        Me.Img.Images.SetKeyName(120, "v1.gif")
        Me.Img.Images.SetKeyName(121, "v2.gif")
        Me.Img.Images.SetKeyName(122, "v3.gif")
        Me.Img.Images.SetKeyName(123, "v4.gif")
        Me.Img.Images.SetKeyName(124, "v5.gif")
        Me.Img.Images.SetKeyName(125, "v6.gif")
        Me.Img.Images.SetKeyName(126, "v7.gif")
        Me.Img.Images.SetKeyName(127, "v8.gif")
        Me.Img.Images.SetKeyName(128, "v9.gif")
        Me.Img.Images.SetKeyName(129, "va.gif")
        Me.Img.Images.SetKeyName(130, "w1.gif")
        Me.Img.Images.SetKeyName(131, "w2.gif")
        Me.Img.Images.SetKeyName(132, "w3.gif")
        Me.Img.Images.SetKeyName(133, "w4.gif")
        Me.Img.Images.SetKeyName(134, "w5.gif")
        Me.Img.Images.SetKeyName(135, "w6.gif")
        Me.Img.Images.SetKeyName(136, "w7.gif")
        Me.Img.Images.SetKeyName(137, "w8.gif")
        Me.Img.Images.SetKeyName(138, "w9.gif")
        Me.Img.Images.SetKeyName(139, "wa.gif")
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Location = New System.Drawing.Point(12, 280)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(74, 27)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'Img2
        '
        Me.Img2.ImageStream = CType(resources.GetObject("Img2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Img2.TransparentColor = System.Drawing.Color.Transparent
        Me.Img2.Images.SetKeyName(0, "a1.gif")
        Me.Img2.Images.SetKeyName(1, "a2.gif")
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.SystemColors.Control
        Me.btnReturn.Location = New System.Drawing.Point(130, 280)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(100, 27)
        Me.btnReturn.TabIndex = 3
        Me.btnReturn.Text = "やめる"
        Me.btnReturn.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Location = New System.Drawing.Point(236, 280)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 27)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "もう一回最初から"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.SystemColors.Control
        Me.btn1.Location = New System.Drawing.Point(12, 206)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(46, 26)
        Me.btn1.TabIndex = 1
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = False
        '
        'btn2
        '
        Me.btn2.BackColor = System.Drawing.SystemColors.Control
        Me.btn2.Location = New System.Drawing.Point(81, 206)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(46, 26)
        Me.btn2.TabIndex = 2
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = False
        '
        'btn3
        '
        Me.btn3.BackColor = System.Drawing.SystemColors.Control
        Me.btn3.Location = New System.Drawing.Point(151, 206)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(46, 26)
        Me.btn3.TabIndex = 3
        Me.btn3.Text = "3"
        Me.btn3.UseVisualStyleBackColor = False
        '
        'btn4
        '
        Me.btn4.BackColor = System.Drawing.SystemColors.Control
        Me.btn4.Location = New System.Drawing.Point(219, 206)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(46, 26)
        Me.btn4.TabIndex = 4
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = False
        '
        'btn5
        '
        Me.btn5.BackColor = System.Drawing.SystemColors.Control
        Me.btn5.Location = New System.Drawing.Point(290, 206)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(46, 26)
        Me.btn5.TabIndex = 5
        Me.btn5.Text = "5"
        Me.btn5.UseVisualStyleBackColor = False
        '
        'btn10
        '
        Me.btn10.BackColor = System.Drawing.SystemColors.Control
        Me.btn10.Location = New System.Drawing.Point(290, 238)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(46, 26)
        Me.btn10.TabIndex = 10
        Me.btn10.Text = "10"
        Me.btn10.UseVisualStyleBackColor = False
        '
        'btn9
        '
        Me.btn9.BackColor = System.Drawing.SystemColors.Control
        Me.btn9.Location = New System.Drawing.Point(219, 238)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(46, 26)
        Me.btn9.TabIndex = 9
        Me.btn9.Text = "9"
        Me.btn9.UseVisualStyleBackColor = False
        '
        'btn8
        '
        Me.btn8.BackColor = System.Drawing.SystemColors.Control
        Me.btn8.Location = New System.Drawing.Point(151, 238)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(46, 26)
        Me.btn8.TabIndex = 8
        Me.btn8.Text = "8"
        Me.btn8.UseVisualStyleBackColor = False
        '
        'btn7
        '
        Me.btn7.BackColor = System.Drawing.SystemColors.Control
        Me.btn7.Location = New System.Drawing.Point(81, 238)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(46, 26)
        Me.btn7.TabIndex = 7
        Me.btn7.Text = "7"
        Me.btn7.UseVisualStyleBackColor = False
        '
        'btn6
        '
        Me.btn6.BackColor = System.Drawing.SystemColors.Control
        Me.btn6.Location = New System.Drawing.Point(12, 238)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(46, 26)
        Me.btn6.TabIndex = 6
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = False
        '
        'LB
        '
        Me.LB.AutoSize = True
        Me.LB.Location = New System.Drawing.Point(12, 191)
        Me.LB.Name = "LB"
        Me.LB.Size = New System.Drawing.Size(38, 12)
        Me.LB.TabIndex = 20
        Me.LB.Text = "Label1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(22, 164)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(313, 20)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "これは何番目に表示されたでしょう？"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(116, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 20)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "さて問題です。"
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(126, 162)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "正解です。"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(126, 163)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 20)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "間違いです。"
        Me.Label4.Visible = False
        '
        'PicA10
        '
        Me.PicA10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PicA10.Location = New System.Drawing.Point(280, 96)
        Me.PicA10.Name = "PicA10"
        Me.PicA10.Size = New System.Drawing.Size(55, 65)
        Me.PicA10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicA10.TabIndex = 19
        Me.PicA10.TabStop = False
        Me.PicA10.Visible = False
        '
        'PicA9
        '
        Me.PicA9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PicA9.Location = New System.Drawing.Point(213, 96)
        Me.PicA9.Name = "PicA9"
        Me.PicA9.Size = New System.Drawing.Size(55, 65)
        Me.PicA9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicA9.TabIndex = 18
        Me.PicA9.TabStop = False
        Me.PicA9.Visible = False
        '
        'PicA8
        '
        Me.PicA8.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PicA8.Location = New System.Drawing.Point(146, 96)
        Me.PicA8.Name = "PicA8"
        Me.PicA8.Size = New System.Drawing.Size(55, 65)
        Me.PicA8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicA8.TabIndex = 17
        Me.PicA8.TabStop = False
        Me.PicA8.Visible = False
        '
        'PicA7
        '
        Me.PicA7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PicA7.Location = New System.Drawing.Point(78, 96)
        Me.PicA7.Name = "PicA7"
        Me.PicA7.Size = New System.Drawing.Size(55, 65)
        Me.PicA7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicA7.TabIndex = 16
        Me.PicA7.TabStop = False
        Me.PicA7.Visible = False
        '
        'PicA6
        '
        Me.PicA6.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PicA6.Location = New System.Drawing.Point(11, 96)
        Me.PicA6.Name = "PicA6"
        Me.PicA6.Size = New System.Drawing.Size(55, 65)
        Me.PicA6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicA6.TabIndex = 15
        Me.PicA6.TabStop = False
        Me.PicA6.Visible = False
        '
        'PicA5
        '
        Me.PicA5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PicA5.Location = New System.Drawing.Point(281, 12)
        Me.PicA5.Name = "PicA5"
        Me.PicA5.Size = New System.Drawing.Size(55, 65)
        Me.PicA5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicA5.TabIndex = 14
        Me.PicA5.TabStop = False
        Me.PicA5.Visible = False
        '
        'PicA4
        '
        Me.PicA4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PicA4.Location = New System.Drawing.Point(214, 12)
        Me.PicA4.Name = "PicA4"
        Me.PicA4.Size = New System.Drawing.Size(55, 65)
        Me.PicA4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicA4.TabIndex = 13
        Me.PicA4.TabStop = False
        Me.PicA4.Visible = False
        '
        'PicA3
        '
        Me.PicA3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PicA3.Location = New System.Drawing.Point(147, 12)
        Me.PicA3.Name = "PicA3"
        Me.PicA3.Size = New System.Drawing.Size(55, 65)
        Me.PicA3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicA3.TabIndex = 12
        Me.PicA3.TabStop = False
        Me.PicA3.Visible = False
        '
        'PicA2
        '
        Me.PicA2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PicA2.Location = New System.Drawing.Point(79, 12)
        Me.PicA2.Name = "PicA2"
        Me.PicA2.Size = New System.Drawing.Size(55, 65)
        Me.PicA2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicA2.TabIndex = 11
        Me.PicA2.TabStop = False
        Me.PicA2.Visible = False
        '
        'PicA1
        '
        Me.PicA1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PicA1.Location = New System.Drawing.Point(12, 12)
        Me.PicA1.Name = "PicA1"
        Me.PicA1.Size = New System.Drawing.Size(55, 65)
        Me.PicA1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicA1.TabIndex = 2
        Me.PicA1.TabStop = False
        Me.PicA1.Visible = False
        '
        'Pic1
        '
        Me.Pic1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Pic1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic1.Location = New System.Drawing.Point(120, 26)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(110, 130)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic1.TabIndex = 0
        Me.Pic1.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(87, 309)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 12)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Label5"
        '
        'frmTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(350, 320)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LB)
        Me.Controls.Add(Me.PicA10)
        Me.Controls.Add(Me.PicA9)
        Me.Controls.Add(Me.PicA8)
        Me.Controls.Add(Me.PicA7)
        Me.Controls.Add(Me.PicA6)
        Me.Controls.Add(Me.PicA5)
        Me.Controls.Add(Me.PicA4)
        Me.Controls.Add(Me.PicA3)
        Me.Controls.Add(Me.PicA2)
        Me.Controls.Add(Me.btn10)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.PicA1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Pic1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTest"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "形状記憶脳筋"
        CType(Me.PicA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Img As System.Windows.Forms.ImageList
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Img2 As System.Windows.Forms.ImageList
    Friend WithEvents PicA1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn10 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents PicA2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicA3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicA4 As System.Windows.Forms.PictureBox
    Friend WithEvents PicA5 As System.Windows.Forms.PictureBox
    Friend WithEvents PicA10 As System.Windows.Forms.PictureBox
    Friend WithEvents PicA9 As System.Windows.Forms.PictureBox
    Friend WithEvents PicA8 As System.Windows.Forms.PictureBox
    Friend WithEvents PicA7 As System.Windows.Forms.PictureBox
    Friend WithEvents PicA6 As System.Windows.Forms.PictureBox
    Friend WithEvents LB As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
