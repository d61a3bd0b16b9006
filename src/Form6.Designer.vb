' Stand-in for the page of step 5 (ステップ５　練習), which is not part of this repository: it
' holds only the group name and the six pictures that Form5 hands it.
Partial Class Form6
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
        Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
        Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
        Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me.TextBox13 = New System.Windows.Forms.TextBox
            Me.PictureBox3 = New System.Windows.Forms.PictureBox
            Me.PictureBox4 = New System.Windows.Forms.PictureBox
            Me.PictureBox5 = New System.Windows.Forms.PictureBox
            Me.PictureBox6 = New System.Windows.Forms.PictureBox
            Me.PictureBox7 = New System.Windows.Forms.PictureBox
            Me.PictureBox8 = New System.Windows.Forms.PictureBox
            Me.SuspendLayout()
            '
            'TextBox13
            '
            Me.TextBox13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.TextBox13.Location = New System.Drawing.Point(824, 16)
            Me.TextBox13.Multiline = True
            Me.TextBox13.Name = "TextBox13"
            Me.TextBox13.Size = New System.Drawing.Size(152, 40)
            Me.TextBox13.TabIndex = 0
            Me.TextBox13.Text = ""
            '
            'PictureBox3
            '
            Me.PictureBox3.BackColor = System.Drawing.Color.Silver
            Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.PictureBox3.Location = New System.Drawing.Point(16, 72)
            Me.PictureBox3.Name = "PictureBox3"
            Me.PictureBox3.Size = New System.Drawing.Size(144, 108)
            Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.PictureBox3.TabIndex = 1
            Me.PictureBox3.TabStop = False
            '
            'PictureBox4
            '
            Me.PictureBox4.BackColor = System.Drawing.Color.Silver
            Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.PictureBox4.Location = New System.Drawing.Point(176, 72)
            Me.PictureBox4.Name = "PictureBox4"
            Me.PictureBox4.Size = New System.Drawing.Size(144, 108)
            Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.PictureBox4.TabIndex = 2
            Me.PictureBox4.TabStop = False
            '
            'PictureBox5
            '
            Me.PictureBox5.BackColor = System.Drawing.Color.Silver
            Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.PictureBox5.Location = New System.Drawing.Point(336, 72)
            Me.PictureBox5.Name = "PictureBox5"
            Me.PictureBox5.Size = New System.Drawing.Size(144, 108)
            Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.PictureBox5.TabIndex = 3
            Me.PictureBox5.TabStop = False
            '
            'PictureBox6
            '
            Me.PictureBox6.BackColor = System.Drawing.Color.Silver
            Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.PictureBox6.Location = New System.Drawing.Point(496, 72)
            Me.PictureBox6.Name = "PictureBox6"
            Me.PictureBox6.Size = New System.Drawing.Size(144, 108)
            Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.PictureBox6.TabIndex = 4
            Me.PictureBox6.TabStop = False
            '
            'PictureBox7
            '
            Me.PictureBox7.BackColor = System.Drawing.Color.Silver
            Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.PictureBox7.Location = New System.Drawing.Point(656, 72)
            Me.PictureBox7.Name = "PictureBox7"
            Me.PictureBox7.Size = New System.Drawing.Size(144, 108)
            Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.PictureBox7.TabIndex = 5
            Me.PictureBox7.TabStop = False
            '
            'PictureBox8
            '
            Me.PictureBox8.BackColor = System.Drawing.Color.Silver
            Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.PictureBox8.Location = New System.Drawing.Point(816, 72)
            Me.PictureBox8.Name = "PictureBox8"
            Me.PictureBox8.Size = New System.Drawing.Size(144, 108)
            Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            Me.PictureBox8.TabIndex = 6
            Me.PictureBox8.TabStop = False
            '
            'Form6
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
            Me.ClientSize = New System.Drawing.Size(992, 196)
            Me.Controls.Add(Me.TextBox13)
            Me.Controls.Add(Me.PictureBox3)
            Me.Controls.Add(Me.PictureBox4)
            Me.Controls.Add(Me.PictureBox5)
            Me.Controls.Add(Me.PictureBox6)
            Me.Controls.Add(Me.PictureBox7)
            Me.Controls.Add(Me.PictureBox8)
            Me.Name = "Form6"
            Me.Text = "ステップ５　練習"
            Me.ResumeLayout(False)

        End Sub

End Class
