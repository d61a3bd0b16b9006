Partial Class Form5
    Inherits System.Windows.Forms.Form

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
        Friend WithEvents Button3 As System.Windows.Forms.Button
        Friend WithEvents Button2 As System.Windows.Forms.Button
        Friend WithEvents Button1 As System.Windows.Forms.Button
        Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
        Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
        Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
        Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
        Friend WithEvents Label12 As System.Windows.Forms.Label
        Friend WithEvents Label11 As System.Windows.Forms.Label
        Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
        Friend WithEvents Button15 As System.Windows.Forms.Button
        Friend WithEvents Button16 As System.Windows.Forms.Button
        Friend WithEvents Button17 As System.Windows.Forms.Button
        Friend WithEvents Button18 As System.Windows.Forms.Button
        Friend WithEvents Button9 As System.Windows.Forms.Button
        Friend WithEvents Button10 As System.Windows.Forms.Button
        Friend WithEvents Button13 As System.Windows.Forms.Button
        Friend WithEvents Button14 As System.Windows.Forms.Button
        Friend WithEvents Button11 As System.Windows.Forms.Button
        Friend WithEvents Button12 As System.Windows.Forms.Button
        Friend WithEvents Button4 As System.Windows.Forms.Button
        Friend WithEvents Button5 As System.Windows.Forms.Button
        Friend WithEvents Button6 As System.Windows.Forms.Button
        Friend WithEvents Button7 As System.Windows.Forms.Button
        Friend WithEvents Button8 As System.Windows.Forms.Button
        Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
        Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
        Friend WithEvents Button19 As System.Windows.Forms.Button
        Friend WithEvents Button20 As System.Windows.Forms.Button
        Friend WithEvents Button21 As System.Windows.Forms.Button
        Friend WithEvents Button22 As System.Windows.Forms.Button
        Friend WithEvents Button23 As System.Windows.Forms.Button
        Friend WithEvents Button24 As System.Windows.Forms.Button
        Friend WithEvents Button25 As System.Windows.Forms.Button
        Friend WithEvents Button26 As System.Windows.Forms.Button
        Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
        Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
        Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
        Friend WithEvents Button27 As System.Windows.Forms.Button
        Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
        Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
        Friend WithEvents Button28 As System.Windows.Forms.Button
        Friend WithEvents Button30 As System.Windows.Forms.Button
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form5))
            Me.Button3 = New System.Windows.Forms.Button
            Me.Button2 = New System.Windows.Forms.Button
            Me.Button1 = New System.Windows.Forms.Button
            Me.PictureBox1 = New System.Windows.Forms.PictureBox
            Me.Label1 = New System.Windows.Forms.Label
            Me.Label2 = New System.Windows.Forms.Label
            Me.TextBox1 = New System.Windows.Forms.TextBox
            Me.GroupBox1 = New System.Windows.Forms.GroupBox
            Me.Button25 = New System.Windows.Forms.Button
            Me.Button22 = New System.Windows.Forms.Button
            Me.GroupBox2 = New System.Windows.Forms.GroupBox
            Me.Button24 = New System.Windows.Forms.Button
            Me.Button23 = New System.Windows.Forms.Button
            Me.TextBox2 = New System.Windows.Forms.TextBox
            Me.Button9 = New System.Windows.Forms.Button
            Me.Button10 = New System.Windows.Forms.Button
            Me.Label12 = New System.Windows.Forms.Label
            Me.Label11 = New System.Windows.Forms.Label
            Me.GroupBox3 = New System.Windows.Forms.GroupBox
            Me.PictureBox14 = New System.Windows.Forms.PictureBox
            Me.PictureBox13 = New System.Windows.Forms.PictureBox
            Me.PictureBox12 = New System.Windows.Forms.PictureBox
            Me.PictureBox11 = New System.Windows.Forms.PictureBox
            Me.PictureBox10 = New System.Windows.Forms.PictureBox
            Me.PictureBox9 = New System.Windows.Forms.PictureBox
            Me.TextBox7 = New System.Windows.Forms.TextBox
            Me.Button26 = New System.Windows.Forms.Button
            Me.Button21 = New System.Windows.Forms.Button
            Me.Button20 = New System.Windows.Forms.Button
            Me.Button19 = New System.Windows.Forms.Button
            Me.TextBox8 = New System.Windows.Forms.TextBox
            Me.TextBox6 = New System.Windows.Forms.TextBox
            Me.TextBox5 = New System.Windows.Forms.TextBox
            Me.TextBox4 = New System.Windows.Forms.TextBox
            Me.TextBox3 = New System.Windows.Forms.TextBox
            Me.Button8 = New System.Windows.Forms.Button
            Me.Button7 = New System.Windows.Forms.Button
            Me.Button6 = New System.Windows.Forms.Button
            Me.Button5 = New System.Windows.Forms.Button
            Me.Button4 = New System.Windows.Forms.Button
            Me.Button17 = New System.Windows.Forms.Button
            Me.Button18 = New System.Windows.Forms.Button
            Me.Button15 = New System.Windows.Forms.Button
            Me.Button16 = New System.Windows.Forms.Button
            Me.Button13 = New System.Windows.Forms.Button
            Me.Button14 = New System.Windows.Forms.Button
            Me.Button11 = New System.Windows.Forms.Button
            Me.Button12 = New System.Windows.Forms.Button
            Me.GroupBox7 = New System.Windows.Forms.GroupBox
            Me.TextBox13 = New System.Windows.Forms.TextBox
            Me.Button27 = New System.Windows.Forms.Button
            Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
            Me.Button28 = New System.Windows.Forms.Button
            Me.Button30 = New System.Windows.Forms.Button
            Me.GroupBox1.SuspendLayout()
            Me.GroupBox2.SuspendLayout()
            Me.GroupBox3.SuspendLayout()
            Me.GroupBox7.SuspendLayout()
            Me.SuspendLayout()
            '
            'Button3
            '
            Me.Button3.BackColor = System.Drawing.Color.Magenta
            Me.Button3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
            Me.Button3.Location = New System.Drawing.Point(872, 664)
            Me.Button3.Name = "Button3"
            Me.Button3.Size = New System.Drawing.Size(120, 32)
            Me.Button3.TabIndex = 5
            '
            'Button2
            '
            Me.Button2.BackColor = System.Drawing.Color.Yellow
            Me.Button2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
            Me.Button2.Location = New System.Drawing.Point(752, 664)
            Me.Button2.Name = "Button2"
            Me.Button2.Size = New System.Drawing.Size(120, 32)
            Me.Button2.TabIndex = 4
            '
            'Button1
            '
            Me.Button1.BackColor = System.Drawing.Color.Blue
            Me.Button1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
            Me.Button1.Location = New System.Drawing.Point(632, 664)
            Me.Button1.Name = "Button1"
            Me.Button1.Size = New System.Drawing.Size(120, 32)
            Me.Button1.TabIndex = 3
            '
            'PictureBox1
            '
            Me.PictureBox1.BackColor = System.Drawing.Color.Navy
            Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
            Me.PictureBox1.Location = New System.Drawing.Point(16, 16)
            Me.PictureBox1.Name = "PictureBox1"
            Me.PictureBox1.Size = New System.Drawing.Size(240, 40)
            Me.PictureBox1.TabIndex = 6
            Me.PictureBox1.TabStop = False
            '
            'Label1
            '
            Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
            Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label1.Location = New System.Drawing.Point(256, 16)
            Me.Label1.Name = "Label1"
            Me.Label1.Size = New System.Drawing.Size(560, 40)
            Me.Label1.TabIndex = 11
            Me.Label1.Text = "　　事例や考えを述べる順序を話し合ってシナリオを考えよう"
            Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
            '
            'Label2
            '
            Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label2.ForeColor = System.Drawing.Color.Yellow
            Me.Label2.Location = New System.Drawing.Point(56, 56)
            Me.Label2.Name = "Label2"
            Me.Label2.Size = New System.Drawing.Size(760, 56)
            Me.Label2.TabIndex = 12
            Me.Label2.Text = "　ここでは、どんな順序で発表したらよいかを考えてみましょう。教材文で学習した筆者の表現の工夫を参考にしてみましょう。"
            Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'TextBox1
            '
            Me.TextBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.TextBox1.Location = New System.Drawing.Point(80, 8)
            Me.TextBox1.Multiline = True
            Me.TextBox1.Name = "TextBox1"
            Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
            Me.TextBox1.Size = New System.Drawing.Size(792, 104)
            Me.TextBox1.TabIndex = 13
            Me.TextBox1.Text = "書き出し"
            '
            'GroupBox1
            '
            Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.GroupBox1.Controls.Add(Me.Button25)
            Me.GroupBox1.Controls.Add(Me.Button22)
            Me.GroupBox1.Controls.Add(Me.TextBox1)
            Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.GroupBox1.Location = New System.Drawing.Point(16, 120)
            Me.GroupBox1.Name = "GroupBox1"
            Me.GroupBox1.Size = New System.Drawing.Size(984, 120)
            Me.GroupBox1.TabIndex = 14
            Me.GroupBox1.TabStop = False
            Me.GroupBox1.Text = "はじめ"
            '
            'Button25
            '
            Me.Button25.BackColor = System.Drawing.Color.Green
            Me.Button25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button25.Image = CType(resources.GetObject("Button25.Image"), System.Drawing.Image)
            Me.Button25.Location = New System.Drawing.Point(888, 16)
            Me.Button25.Name = "Button25"
            Me.Button25.Size = New System.Drawing.Size(72, 40)
            Me.Button25.TabIndex = 62
            '
            'Button22
            '
            Me.Button22.BackColor = System.Drawing.Color.Red
            Me.Button22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button22.Image = CType(resources.GetObject("Button22.Image"), System.Drawing.Image)
            Me.Button22.Location = New System.Drawing.Point(888, 72)
            Me.Button22.Name = "Button22"
            Me.Button22.Size = New System.Drawing.Size(72, 40)
            Me.Button22.TabIndex = 60
            '
            'GroupBox2
            '
            Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.GroupBox2.Controls.Add(Me.Button24)
            Me.GroupBox2.Controls.Add(Me.Button23)
            Me.GroupBox2.Controls.Add(Me.TextBox2)
            Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.GroupBox2.Location = New System.Drawing.Point(16, 536)
            Me.GroupBox2.Name = "GroupBox2"
            Me.GroupBox2.Size = New System.Drawing.Size(984, 120)
            Me.GroupBox2.TabIndex = 15
            Me.GroupBox2.TabStop = False
            Me.GroupBox2.Text = "おわり"
            '
            'Button24
            '
            Me.Button24.BackColor = System.Drawing.Color.Green
            Me.Button24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button24.Image = CType(resources.GetObject("Button24.Image"), System.Drawing.Image)
            Me.Button24.Location = New System.Drawing.Point(888, 16)
            Me.Button24.Name = "Button24"
            Me.Button24.Size = New System.Drawing.Size(72, 40)
            Me.Button24.TabIndex = 61
            '
            'Button23
            '
            Me.Button23.BackColor = System.Drawing.Color.Red
            Me.Button23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button23.Image = CType(resources.GetObject("Button23.Image"), System.Drawing.Image)
            Me.Button23.Location = New System.Drawing.Point(888, 72)
            Me.Button23.Name = "Button23"
            Me.Button23.Size = New System.Drawing.Size(72, 40)
            Me.Button23.TabIndex = 60
            '
            'TextBox2
            '
            Me.TextBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.TextBox2.Location = New System.Drawing.Point(80, 8)
            Me.TextBox2.Multiline = True
            Me.TextBox2.Name = "TextBox2"
            Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
            Me.TextBox2.Size = New System.Drawing.Size(792, 104)
            Me.TextBox2.TabIndex = 13
            Me.TextBox2.Text = "まとめ"
            '
            'Button9
            '
            Me.Button9.BackColor = System.Drawing.Color.Aqua
            Me.Button9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
            Me.Button9.Location = New System.Drawing.Point(80, 270)
            Me.Button9.Name = "Button9"
            Me.Button9.Size = New System.Drawing.Size(64, 24)
            Me.Button9.TabIndex = 38
            '
            'Button10
            '
            Me.Button10.BackColor = System.Drawing.Color.Red
            Me.Button10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
            Me.Button10.Location = New System.Drawing.Point(160, 270)
            Me.Button10.Name = "Button10"
            Me.Button10.Size = New System.Drawing.Size(64, 24)
            Me.Button10.TabIndex = 33
            '
            'Label12
            '
            Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
            Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label12.Location = New System.Drawing.Point(8, 168)
            Me.Label12.Name = "Label12"
            Me.Label12.Size = New System.Drawing.Size(72, 32)
            Me.Label12.TabIndex = 22
            Me.Label12.Text = "何を使って"
            Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'Label11
            '
            Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
            Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Label11.Location = New System.Drawing.Point(8, 32)
            Me.Label11.Name = "Label11"
            Me.Label11.Size = New System.Drawing.Size(72, 32)
            Me.Label11.TabIndex = 21
            Me.Label11.Text = "ことがら"
            Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'GroupBox3
            '
            Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
            Me.GroupBox3.Controls.Add(Me.PictureBox14)
            Me.GroupBox3.Controls.Add(Me.PictureBox13)
            Me.GroupBox3.Controls.Add(Me.PictureBox12)
            Me.GroupBox3.Controls.Add(Me.PictureBox11)
            Me.GroupBox3.Controls.Add(Me.PictureBox10)
            Me.GroupBox3.Controls.Add(Me.PictureBox9)
            Me.GroupBox3.Controls.Add(Me.TextBox7)
            Me.GroupBox3.Controls.Add(Me.Button26)
            Me.GroupBox3.Controls.Add(Me.Button21)
            Me.GroupBox3.Controls.Add(Me.Button20)
            Me.GroupBox3.Controls.Add(Me.Button19)
            Me.GroupBox3.Controls.Add(Me.TextBox8)
            Me.GroupBox3.Controls.Add(Me.TextBox6)
            Me.GroupBox3.Controls.Add(Me.TextBox5)
            Me.GroupBox3.Controls.Add(Me.TextBox4)
            Me.GroupBox3.Controls.Add(Me.TextBox3)
            Me.GroupBox3.Controls.Add(Me.Button8)
            Me.GroupBox3.Controls.Add(Me.Button7)
            Me.GroupBox3.Controls.Add(Me.Button6)
            Me.GroupBox3.Controls.Add(Me.Button5)
            Me.GroupBox3.Controls.Add(Me.Button4)
            Me.GroupBox3.Controls.Add(Me.Button17)
            Me.GroupBox3.Controls.Add(Me.Button18)
            Me.GroupBox3.Controls.Add(Me.Button15)
            Me.GroupBox3.Controls.Add(Me.Button16)
            Me.GroupBox3.Controls.Add(Me.Button13)
            Me.GroupBox3.Controls.Add(Me.Button14)
            Me.GroupBox3.Controls.Add(Me.Button11)
            Me.GroupBox3.Controls.Add(Me.Button12)
            Me.GroupBox3.Controls.Add(Me.Button9)
            Me.GroupBox3.Controls.Add(Me.Button10)
            Me.GroupBox3.Controls.Add(Me.Label12)
            Me.GroupBox3.Controls.Add(Me.Label11)
            Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.GroupBox3.Location = New System.Drawing.Point(16, 240)
            Me.GroupBox3.Name = "GroupBox3"
            Me.GroupBox3.Size = New System.Drawing.Size(984, 296)
            Me.GroupBox3.TabIndex = 24
            Me.GroupBox3.TabStop = False
            Me.GroupBox3.Text = "な　か"
            '
            'PictureBox14
            '
            Me.PictureBox14.BackColor = System.Drawing.Color.Silver
            Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.PictureBox14.Location = New System.Drawing.Point(820, 162)
            Me.PictureBox14.Name = "PictureBox14"
            Me.PictureBox14.Size = New System.Drawing.Size(144, 108)
            Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.PictureBox14.TabIndex = 69
            Me.PictureBox14.TabStop = False
            '
            'PictureBox13
            '
            Me.PictureBox13.BackColor = System.Drawing.Color.Silver
            Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.PictureBox13.Location = New System.Drawing.Point(672, 162)
            Me.PictureBox13.Name = "PictureBox13"
            Me.PictureBox13.Size = New System.Drawing.Size(144, 108)
            Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.PictureBox13.TabIndex = 68
            Me.PictureBox13.TabStop = False
            '
            'PictureBox12
            '
            Me.PictureBox12.BackColor = System.Drawing.Color.Silver
            Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.PictureBox12.Location = New System.Drawing.Point(524, 162)
            Me.PictureBox12.Name = "PictureBox12"
            Me.PictureBox12.Size = New System.Drawing.Size(144, 108)
            Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.PictureBox12.TabIndex = 67
            Me.PictureBox12.TabStop = False
            '
            'PictureBox11
            '
            Me.PictureBox11.BackColor = System.Drawing.Color.Silver
            Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.PictureBox11.Location = New System.Drawing.Point(376, 162)
            Me.PictureBox11.Name = "PictureBox11"
            Me.PictureBox11.Size = New System.Drawing.Size(144, 108)
            Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.PictureBox11.TabIndex = 66
            Me.PictureBox11.TabStop = False
            '
            'PictureBox10
            '
            Me.PictureBox10.BackColor = System.Drawing.Color.Silver
            Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.PictureBox10.Location = New System.Drawing.Point(228, 162)
            Me.PictureBox10.Name = "PictureBox10"
            Me.PictureBox10.Size = New System.Drawing.Size(144, 108)
            Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.PictureBox10.TabIndex = 65
            Me.PictureBox10.TabStop = False
            '
            'PictureBox9
            '
            Me.PictureBox9.BackColor = System.Drawing.Color.Silver
            Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.PictureBox9.Location = New System.Drawing.Point(80, 162)
            Me.PictureBox9.Name = "PictureBox9"
            Me.PictureBox9.Size = New System.Drawing.Size(144, 108)
            Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.PictureBox9.TabIndex = 64
            Me.PictureBox9.TabStop = False
            '
            'TextBox7
            '
            Me.TextBox7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.TextBox7.Location = New System.Drawing.Point(672, 8)
            Me.TextBox7.Multiline = True
            Me.TextBox7.Name = "TextBox7"
            Me.TextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Both
            Me.TextBox7.Size = New System.Drawing.Size(144, 128)
            Me.TextBox7.TabIndex = 63
            Me.TextBox7.Text = "事例５"
            '
            'Button26
            '
            Me.Button26.BackColor = System.Drawing.Color.Teal
            Me.Button26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button26.Image = CType(resources.GetObject("Button26.Image"), System.Drawing.Image)
            Me.Button26.Location = New System.Drawing.Point(4, 96)
            Me.Button26.Name = "Button26"
            Me.Button26.Size = New System.Drawing.Size(72, 40)
            Me.Button26.TabIndex = 62
            '
            'Button21
            '
            Me.Button21.BackColor = System.Drawing.Color.Aqua
            Me.Button21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button21.Image = CType(resources.GetObject("Button21.Image"), System.Drawing.Image)
            Me.Button21.Location = New System.Drawing.Point(820, 270)
            Me.Button21.Name = "Button21"
            Me.Button21.Size = New System.Drawing.Size(64, 24)
            Me.Button21.TabIndex = 60
            '
            'Button20
            '
            Me.Button20.BackColor = System.Drawing.Color.Red
            Me.Button20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button20.Image = CType(resources.GetObject("Button20.Image"), System.Drawing.Image)
            Me.Button20.Location = New System.Drawing.Point(900, 270)
            Me.Button20.Name = "Button20"
            Me.Button20.Size = New System.Drawing.Size(64, 24)
            Me.Button20.TabIndex = 59
            '
            'Button19
            '
            Me.Button19.BackColor = System.Drawing.Color.Red
            Me.Button19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button19.Image = CType(resources.GetObject("Button19.Image"), System.Drawing.Image)
            Me.Button19.Location = New System.Drawing.Point(900, 136)
            Me.Button19.Name = "Button19"
            Me.Button19.Size = New System.Drawing.Size(64, 24)
            Me.Button19.TabIndex = 58
            '
            'TextBox8
            '
            Me.TextBox8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.TextBox8.Location = New System.Drawing.Point(820, 8)
            Me.TextBox8.Multiline = True
            Me.TextBox8.Name = "TextBox8"
            Me.TextBox8.ScrollBars = System.Windows.Forms.ScrollBars.Both
            Me.TextBox8.Size = New System.Drawing.Size(144, 128)
            Me.TextBox8.TabIndex = 57
            Me.TextBox8.Text = "事例６"
            '
            'TextBox6
            '
            Me.TextBox6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.TextBox6.Location = New System.Drawing.Point(524, 8)
            Me.TextBox6.Multiline = True
            Me.TextBox6.Name = "TextBox6"
            Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Both
            Me.TextBox6.Size = New System.Drawing.Size(144, 128)
            Me.TextBox6.TabIndex = 55
            Me.TextBox6.Text = "事例４"
            '
            'TextBox5
            '
            Me.TextBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.TextBox5.Location = New System.Drawing.Point(376, 8)
            Me.TextBox5.Multiline = True
            Me.TextBox5.Name = "TextBox5"
            Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Both
            Me.TextBox5.Size = New System.Drawing.Size(144, 128)
            Me.TextBox5.TabIndex = 54
            Me.TextBox5.Text = "事例３"
            '
            'TextBox4
            '
            Me.TextBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.TextBox4.Location = New System.Drawing.Point(228, 8)
            Me.TextBox4.Multiline = True
            Me.TextBox4.Name = "TextBox4"
            Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Both
            Me.TextBox4.Size = New System.Drawing.Size(144, 128)
            Me.TextBox4.TabIndex = 53
            Me.TextBox4.Text = "事例２"
            '
            'TextBox3
            '
            Me.TextBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.TextBox3.Location = New System.Drawing.Point(80, 8)
            Me.TextBox3.Multiline = True
            Me.TextBox3.Name = "TextBox3"
            Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Both
            Me.TextBox3.Size = New System.Drawing.Size(144, 128)
            Me.TextBox3.TabIndex = 52
            Me.TextBox3.Text = "事例１"
            '
            'Button8
            '
            Me.Button8.BackColor = System.Drawing.Color.Red
            Me.Button8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
            Me.Button8.Location = New System.Drawing.Point(752, 136)
            Me.Button8.Name = "Button8"
            Me.Button8.Size = New System.Drawing.Size(64, 24)
            Me.Button8.TabIndex = 51
            '
            'Button7
            '
            Me.Button7.BackColor = System.Drawing.Color.Red
            Me.Button7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
            Me.Button7.Location = New System.Drawing.Point(604, 136)
            Me.Button7.Name = "Button7"
            Me.Button7.Size = New System.Drawing.Size(64, 24)
            Me.Button7.TabIndex = 50
            '
            'Button6
            '
            Me.Button6.BackColor = System.Drawing.Color.Red
            Me.Button6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
            Me.Button6.Location = New System.Drawing.Point(456, 136)
            Me.Button6.Name = "Button6"
            Me.Button6.Size = New System.Drawing.Size(64, 24)
            Me.Button6.TabIndex = 49
            '
            'Button5
            '
            Me.Button5.BackColor = System.Drawing.Color.Red
            Me.Button5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
            Me.Button5.Location = New System.Drawing.Point(308, 136)
            Me.Button5.Name = "Button5"
            Me.Button5.Size = New System.Drawing.Size(64, 24)
            Me.Button5.TabIndex = 48
            '
            'Button4
            '
            Me.Button4.BackColor = System.Drawing.Color.Red
            Me.Button4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
            Me.Button4.Location = New System.Drawing.Point(160, 136)
            Me.Button4.Name = "Button4"
            Me.Button4.Size = New System.Drawing.Size(64, 24)
            Me.Button4.TabIndex = 47
            '
            'Button17
            '
            Me.Button17.BackColor = System.Drawing.Color.Aqua
            Me.Button17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button17.Image = CType(resources.GetObject("Button17.Image"), System.Drawing.Image)
            Me.Button17.Location = New System.Drawing.Point(672, 270)
            Me.Button17.Name = "Button17"
            Me.Button17.Size = New System.Drawing.Size(64, 24)
            Me.Button17.TabIndex = 46
            '
            'Button18
            '
            Me.Button18.BackColor = System.Drawing.Color.Red
            Me.Button18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button18.Image = CType(resources.GetObject("Button18.Image"), System.Drawing.Image)
            Me.Button18.Location = New System.Drawing.Point(752, 270)
            Me.Button18.Name = "Button18"
            Me.Button18.Size = New System.Drawing.Size(64, 24)
            Me.Button18.TabIndex = 45
            '
            'Button15
            '
            Me.Button15.BackColor = System.Drawing.Color.Aqua
            Me.Button15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
            Me.Button15.Location = New System.Drawing.Point(524, 270)
            Me.Button15.Name = "Button15"
            Me.Button15.Size = New System.Drawing.Size(64, 24)
            Me.Button15.TabIndex = 44
            '
            'Button16
            '
            Me.Button16.BackColor = System.Drawing.Color.Red
            Me.Button16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
            Me.Button16.Location = New System.Drawing.Point(604, 270)
            Me.Button16.Name = "Button16"
            Me.Button16.Size = New System.Drawing.Size(64, 24)
            Me.Button16.TabIndex = 43
            '
            'Button13
            '
            Me.Button13.BackColor = System.Drawing.Color.Aqua
            Me.Button13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
            Me.Button13.Location = New System.Drawing.Point(376, 270)
            Me.Button13.Name = "Button13"
            Me.Button13.Size = New System.Drawing.Size(64, 24)
            Me.Button13.TabIndex = 42
            '
            'Button14
            '
            Me.Button14.BackColor = System.Drawing.Color.Red
            Me.Button14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
            Me.Button14.Location = New System.Drawing.Point(456, 270)
            Me.Button14.Name = "Button14"
            Me.Button14.Size = New System.Drawing.Size(64, 24)
            Me.Button14.TabIndex = 41
            '
            'Button11
            '
            Me.Button11.BackColor = System.Drawing.Color.Aqua
            Me.Button11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
            Me.Button11.Location = New System.Drawing.Point(228, 270)
            Me.Button11.Name = "Button11"
            Me.Button11.Size = New System.Drawing.Size(64, 24)
            Me.Button11.TabIndex = 40
            '
            'Button12
            '
            Me.Button12.BackColor = System.Drawing.Color.Red
            Me.Button12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
            Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
            Me.Button12.Location = New System.Drawing.Point(308, 270)
            Me.Button12.Name = "Button12"
            Me.Button12.Size = New System.Drawing.Size(64, 24)
            Me.Button12.TabIndex = 39
            '
            'GroupBox7
            '
            Me.GroupBox7.BackColor = System.Drawing.Color.Aqua
            Me.GroupBox7.Controls.Add(Me.TextBox13)
            Me.GroupBox7.Controls.Add(Me.Button27)
            Me.GroupBox7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.GroupBox7.Location = New System.Drawing.Point(824, 8)
            Me.GroupBox7.Name = "GroupBox7"
            Me.GroupBox7.Size = New System.Drawing.Size(168, 104)
            Me.GroupBox7.TabIndex = 26
            Me.GroupBox7.TabStop = False
            Me.GroupBox7.Text = "グループ名"
            '
            'TextBox13
            '
            Me.TextBox13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.TextBox13.Location = New System.Drawing.Point(8, 24)
            Me.TextBox13.Multiline = True
            Me.TextBox13.Name = "TextBox13"
            Me.TextBox13.Size = New System.Drawing.Size(152, 40)
            Me.TextBox13.TabIndex = 2
            Me.TextBox13.Text = ""
            '
            'Button27
            '
            Me.Button27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.Button27.ForeColor = System.Drawing.Color.Black
            Me.Button27.Image = CType(resources.GetObject("Button27.Image"), System.Drawing.Image)
            Me.Button27.Location = New System.Drawing.Point(8, 72)
            Me.Button27.Name = "Button27"
            Me.Button27.Size = New System.Drawing.Size(152, 24)
            Me.Button27.TabIndex = 1
            '
            'PrintDocument1
            '
            '
            'Button28
            '
            Me.Button28.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.Button28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button28.Image = CType(resources.GetObject("Button28.Image"), System.Drawing.Image)
            Me.Button28.Location = New System.Drawing.Point(176, 672)
            Me.Button28.Name = "Button28"
            Me.Button28.Size = New System.Drawing.Size(232, 32)
            Me.Button28.TabIndex = 27
            '
            'Button30
            '
            Me.Button30.BackColor = System.Drawing.Color.Green
            Me.Button30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.Button30.ForeColor = System.Drawing.Color.Red
            Me.Button30.Image = CType(resources.GetObject("Button30.Image"), System.Drawing.Image)
            Me.Button30.Location = New System.Drawing.Point(40, 672)
            Me.Button30.Name = "Button30"
            Me.Button30.Size = New System.Drawing.Size(136, 32)
            Me.Button30.TabIndex = 28
            '
            'Form5
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
            Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
            Me.ClientSize = New System.Drawing.Size(1016, 713)
            Me.Controls.Add(Me.Button28)
            Me.Controls.Add(Me.GroupBox2)
            Me.Controls.Add(Me.GroupBox1)
            Me.Controls.Add(Me.Label2)
            Me.Controls.Add(Me.Label1)
            Me.Controls.Add(Me.PictureBox1)
            Me.Controls.Add(Me.Button3)
            Me.Controls.Add(Me.Button2)
            Me.Controls.Add(Me.Button1)
            Me.Controls.Add(Me.GroupBox3)
            Me.Controls.Add(Me.GroupBox7)
            Me.Controls.Add(Me.Button30)
            Me.ImeMode = System.Windows.Forms.ImeMode.On
            Me.Name = "Form5"
            Me.ShowInTaskbar = False
            Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
            Me.Text = "ステップ４　シナリオ"
            Me.GroupBox1.ResumeLayout(False)
            Me.GroupBox2.ResumeLayout(False)
            Me.GroupBox3.ResumeLayout(False)
            Me.GroupBox7.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub

End Class
