<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Voice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Voice))
        Me.Btn1 = New System.Windows.Forms.Button()
        Me.LBox1 = New System.Windows.Forms.ListBox()
        Me.LBox2 = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LstCard = New System.Windows.Forms.ListBox()
        Me.LBox3 = New System.Windows.Forms.ListBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Btn1
        '
        Me.Btn1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn1.Location = New System.Drawing.Point(679, 72)
        Me.Btn1.Name = "Btn1"
        Me.Btn1.Size = New System.Drawing.Size(90, 45)
        Me.Btn1.TabIndex = 0
        Me.Btn1.Text = "よみこみ"
        Me.Btn1.UseVisualStyleBackColor = True
        Me.Btn1.Visible = False
        '
        'LBox1
        '
        Me.LBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LBox1.FormattingEnabled = True
        Me.LBox1.ItemHeight = 12
        Me.LBox1.Location = New System.Drawing.Point(12, 12)
        Me.LBox1.Name = "LBox1"
        Me.LBox1.Size = New System.Drawing.Size(200, 616)
        Me.LBox1.TabIndex = 1
        '
        'LBox2
        '
        Me.LBox2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LBox2.FormattingEnabled = True
        Me.LBox2.ItemHeight = 12
        Me.LBox2.Location = New System.Drawing.Point(238, 12)
        Me.LBox2.Name = "LBox2"
        Me.LBox2.Size = New System.Drawing.Size(200, 616)
        Me.LBox2.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(675, 547)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 80)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "しゃべる"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(679, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 45)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "おわり"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'LstCard
        '
        Me.LstCard.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LstCard.FormattingEnabled = True
        Me.LstCard.ItemHeight = 16
        Me.LstCard.Location = New System.Drawing.Point(679, 123)
        Me.LstCard.Name = "LstCard"
        Me.LstCard.Size = New System.Drawing.Size(90, 68)
        Me.LstCard.TabIndex = 9
        '
        'LBox3
        '
        Me.LBox3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.LBox3.FormattingEnabled = True
        Me.LBox3.ItemHeight = 12
        Me.LBox3.Location = New System.Drawing.Point(462, 11)
        Me.LBox3.Name = "LBox3"
        Me.LBox3.Size = New System.Drawing.Size(200, 616)
        Me.LBox3.TabIndex = 3
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(675, 451)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 80)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "選択解除"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Voice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(773, 639)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.LBox3)
        Me.Controls.Add(Me.LstCard)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LBox2)
        Me.Controls.Add(Me.LBox1)
        Me.Controls.Add(Me.Btn1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Voice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "つたえよう"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Btn1 As System.Windows.Forms.Button
    Friend WithEvents LBox1 As System.Windows.Forms.ListBox
    Friend WithEvents LBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LstCard As System.Windows.Forms.ListBox
    Friend WithEvents LBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Button3 As System.Windows.Forms.Button

End Class
