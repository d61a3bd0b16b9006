' Stand-in for the page of step 3 (ステップ３), which is not part of this repository: it holds
' only the group name that Form5 hands it.
Partial Class Form4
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
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me.TextBox13 = New System.Windows.Forms.TextBox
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
            'Form4
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
            Me.ClientSize = New System.Drawing.Size(992, 72)
            Me.Controls.Add(Me.TextBox13)
            Me.Name = "Form4"
            Me.Text = "ステップ３"
            Me.ResumeLayout(False)

        End Sub

End Class
