<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CardBoardForm
   Inherits System.Windows.Forms.Form

   'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
   <System.Diagnostics.DebuggerNonUserCode()> _
   Protected Overrides Sub Dispose(ByVal disposing As Boolean)
       If disposing Then
           If Not (components Is Nothing) Then
               components.Dispose()
           End If
       End If
       MyBase.Dispose(disposing)
   End Sub

   'Windows フォーム デザイナで必要です。
   Private components As System.ComponentModel.IContainer

   Public ToolTip1 As System.Windows.Forms.ToolTip
   Public WithEvents Command5 As System.Windows.Forms.Button
   Public WithEvents Command4 As System.Windows.Forms.Button
   Public WithEvents _Command3_4 As System.Windows.Forms.Button
   Public WithEvents _Command3_3 As System.Windows.Forms.Button
   Public WithEvents _Command3_2 As System.Windows.Forms.Button
   Public WithEvents _Command3_1 As System.Windows.Forms.Button
   Public WithEvents _Command3_0 As System.Windows.Forms.Button
   Public WithEvents _Command4_4 As System.Windows.Forms.Button
   Public WithEvents _Command4_3 As System.Windows.Forms.Button
   Public WithEvents _Command4_2 As System.Windows.Forms.Button
   Public WithEvents _Command4_1 As System.Windows.Forms.Button
   Public WithEvents _Command4_0 As System.Windows.Forms.Button
   Public WithEvents Command2 As System.Windows.Forms.Button
   Public WithEvents _Command2_7 As System.Windows.Forms.Button
   Public WithEvents _Command2_6 As System.Windows.Forms.Button
   Public WithEvents _Command2_5 As System.Windows.Forms.Button
   Public WithEvents _Command2_4 As System.Windows.Forms.Button
   Public WithEvents _Command2_3 As System.Windows.Forms.Button
   Public WithEvents _Command2_2 As System.Windows.Forms.Button
   Public WithEvents _Command2_1 As System.Windows.Forms.Button
   Public WithEvents _Command2_0 As System.Windows.Forms.Button
   Public WithEvents _Command1_7 As System.Windows.Forms.Button
   Public WithEvents _Command1_6 As System.Windows.Forms.Button
   Public WithEvents _Command1_5 As System.Windows.Forms.Button
   Public WithEvents _Command1_4 As System.Windows.Forms.Button
   Public WithEvents _Command1_3 As System.Windows.Forms.Button
   Public WithEvents _Command1_2 As System.Windows.Forms.Button
   Public WithEvents _Command1_1 As System.Windows.Forms.Button
   Public WithEvents _Command1_0 As System.Windows.Forms.Button
   Public WithEvents Text1 As System.Windows.Forms.TextBox
   Public WithEvents _Label3_1 As System.Windows.Forms.Label
   Public WithEvents _Image6_4 As System.Windows.Forms.PictureBox
   Public WithEvents _Image6_3 As System.Windows.Forms.PictureBox
   Public WithEvents _Image6_2 As System.Windows.Forms.PictureBox
   Public WithEvents _Image6_1 As System.Windows.Forms.PictureBox
   Public WithEvents _Image6_0 As System.Windows.Forms.PictureBox
   Public WithEvents Image2 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
   Public WithEvents _Image1_0 As System.Windows.Forms.PictureBox
   Public WithEvents _Image1_1 As System.Windows.Forms.PictureBox
   Public WithEvents _Image1_2 As System.Windows.Forms.PictureBox
   Public WithEvents _Image2_0 As System.Windows.Forms.PictureBox
   Public WithEvents _Image2_1 As System.Windows.Forms.PictureBox
   Public WithEvents _Image2_2 As System.Windows.Forms.PictureBox
   Public WithEvents _Shape1_0 As System.Windows.Forms.Label
   Public WithEvents _Shape1_1 As System.Windows.Forms.Label
   Public WithEvents _Shape1_2 As System.Windows.Forms.Label
   Public WithEvents Command1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
   Public WithEvents Command3 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
   Public WithEvents Command2_ As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
   Public WithEvents Command4_ As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
   Public WithEvents Image1 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
   Public WithEvents Image4 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
   Public WithEvents Image6 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
   Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
   Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
   Public WithEvents Shape1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
   Friend WithEvents Button1 As System.Windows.Forms.Button
   Friend WithEvents Button2 As System.Windows.Forms.Button
   Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
   Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
   Public WithEvents Label5 As System.Windows.Forms.Label
   Public WithEvents _Shape1_3 As System.Windows.Forms.Label
   Public WithEvents _Shape1_4 As System.Windows.Forms.Label
   Public WithEvents _Shape1_5 As System.Windows.Forms.Label
   Public WithEvents Label6 As System.Windows.Forms.Label
   Friend WithEvents Label10 As System.Windows.Forms.Label
   Friend WithEvents Label11 As System.Windows.Forms.Label
   Public WithEvents Img2 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
   Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
   Friend WithEvents Label2 As System.Windows.Forms.Label
   Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
   Public WithEvents Label4 As System.Windows.Forms.Label
   Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
   Public WithEvents Label7 As System.Windows.Forms.Label
   Public WithEvents _Label1_1 As System.Windows.Forms.Label
   Public WithEvents Label9 As System.Windows.Forms.Label
   Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
   Public WithEvents Label8 As System.Windows.Forms.Label
   'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
   'Windows フォーム デザイナを使用して変更できます。  
   'コード エディタを使って変更しないでください。
   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
       Me.components = New System.ComponentModel.Container()
       Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CardBoardForm))
       Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
       Me._Command3_4 = New System.Windows.Forms.Button()
       Me._Command3_3 = New System.Windows.Forms.Button()
       Me._Command3_2 = New System.Windows.Forms.Button()
       Me._Command3_1 = New System.Windows.Forms.Button()
       Me._Command3_0 = New System.Windows.Forms.Button()
       Me._Command4_4 = New System.Windows.Forms.Button()
       Me._Command4_3 = New System.Windows.Forms.Button()
       Me._Command4_2 = New System.Windows.Forms.Button()
       Me._Command4_1 = New System.Windows.Forms.Button()
       Me._Command4_0 = New System.Windows.Forms.Button()
       Me._Command1_7 = New System.Windows.Forms.Button()
       Me._Command1_6 = New System.Windows.Forms.Button()
       Me._Command1_5 = New System.Windows.Forms.Button()
       Me._Command1_4 = New System.Windows.Forms.Button()
       Me._Command1_3 = New System.Windows.Forms.Button()
       Me._Command1_2 = New System.Windows.Forms.Button()
       Me._Command1_1 = New System.Windows.Forms.Button()
       Me._Command1_0 = New System.Windows.Forms.Button()
       Me._Command2_7 = New System.Windows.Forms.Button()
       Me._Command2_6 = New System.Windows.Forms.Button()
       Me._Command2_5 = New System.Windows.Forms.Button()
       Me._Command2_4 = New System.Windows.Forms.Button()
       Me._Command2_3 = New System.Windows.Forms.Button()
       Me._Command2_2 = New System.Windows.Forms.Button()
       Me._Command2_1 = New System.Windows.Forms.Button()
       Me._Command2_0 = New System.Windows.Forms.Button()
       Me.Command5 = New System.Windows.Forms.Button()
       Me.Command4 = New System.Windows.Forms.Button()
       Me.Command2 = New System.Windows.Forms.Button()
       Me.Text1 = New System.Windows.Forms.TextBox()
       Me._Label3_1 = New System.Windows.Forms.Label()
       Me._Image6_4 = New System.Windows.Forms.PictureBox()
       Me._Image6_3 = New System.Windows.Forms.PictureBox()
       Me._Image6_2 = New System.Windows.Forms.PictureBox()
       Me._Image6_1 = New System.Windows.Forms.PictureBox()
       Me._Image6_0 = New System.Windows.Forms.PictureBox()
       Me._Shape1_0 = New System.Windows.Forms.Label()
       Me._Shape1_1 = New System.Windows.Forms.Label()
       Me._Shape1_2 = New System.Windows.Forms.Label()
       Me.Command1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
       Me.Command3 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
       Me.Command2_ = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
       Me.Command4_ = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
       Me.Image1 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
       Me._Image1_1 = New System.Windows.Forms.PictureBox()
       Me._Image1_2 = New System.Windows.Forms.PictureBox()
       Me._Image1_0 = New System.Windows.Forms.PictureBox()
       Me.Image2 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
       Me._Image2_1 = New System.Windows.Forms.PictureBox()
       Me._Image2_2 = New System.Windows.Forms.PictureBox()
       Me._Image2_0 = New System.Windows.Forms.PictureBox()
       Me.Image4 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
       Me.Image6 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
       Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
       Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
       Me.Shape1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
       Me.Button1 = New System.Windows.Forms.Button()
       Me.Button2 = New System.Windows.Forms.Button()
       Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
       Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
       Me.Label5 = New System.Windows.Forms.Label()
       Me._Shape1_3 = New System.Windows.Forms.Label()
       Me._Shape1_4 = New System.Windows.Forms.Label()
       Me._Shape1_5 = New System.Windows.Forms.Label()
       Me.Label6 = New System.Windows.Forms.Label()
       Me.Label10 = New System.Windows.Forms.Label()
       Me.Label11 = New System.Windows.Forms.Label()
       Me.Img2 = New System.Windows.Forms.PictureBox()
       Me.PictureBox2 = New System.Windows.Forms.PictureBox()
       Me.PictureBox3 = New System.Windows.Forms.PictureBox()
       Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
       Me.Label2 = New System.Windows.Forms.Label()
       Me.PictureBox1 = New System.Windows.Forms.PictureBox()
       Me.PictureBox4 = New System.Windows.Forms.PictureBox()
       Me.Label4 = New System.Windows.Forms.Label()
       Me.PictureBox5 = New System.Windows.Forms.PictureBox()
       Me.PictureBox6 = New System.Windows.Forms.PictureBox()
       Me.PictureBox7 = New System.Windows.Forms.PictureBox()
       Me.PictureBox8 = New System.Windows.Forms.PictureBox()
       Me.PictureBox9 = New System.Windows.Forms.PictureBox()
       Me.PictureBox10 = New System.Windows.Forms.PictureBox()
       Me.Label7 = New System.Windows.Forms.Label()
       Me._Label1_1 = New System.Windows.Forms.Label()
       Me.Label9 = New System.Windows.Forms.Label()
       Me.PictureBox11 = New System.Windows.Forms.PictureBox()
       Me.PictureBox12 = New System.Windows.Forms.PictureBox()
       Me.Label8 = New System.Windows.Forms.Label()
       CType(Me._Image6_4, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me._Image6_3, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me._Image6_2, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me._Image6_1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me._Image6_0, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.Command3, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.Command2_, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.Command4_, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me._Image1_1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me._Image1_2, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me._Image1_0, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me._Image2_1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me._Image2_2, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me._Image2_0, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.Image6, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.Shape1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.Img2, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
       Me.SuspendLayout()
       '
       '_Command3_4
       '
       Me._Command3_4.BackColor = System.Drawing.SystemColors.Control
       Me._Command3_4.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command3_4.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command3.SetIndex(Me._Command3_4, CType(4, Short))
       Me._Command3_4.Location = New System.Drawing.Point(488, 178)
       Me._Command3_4.Name = "_Command3_4"
       Me._Command3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command3_4.Size = New System.Drawing.Size(92, 34)
       Me._Command3_4.TabIndex = 4
       Me._Command3_4.Text = "あさのかい"
       Me._Command3_4.UseVisualStyleBackColor = False
       '
       '_Command3_3
       '
       Me._Command3_3.BackColor = System.Drawing.SystemColors.Control
       Me._Command3_3.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command3_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me._Command3_3.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command3.SetIndex(Me._Command3_3, CType(3, Short))
       Me._Command3_3.Location = New System.Drawing.Point(380, 178)
       Me._Command3_3.Name = "_Command3_3"
       Me._Command3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command3_3.Size = New System.Drawing.Size(92, 34)
       Me._Command3_3.TabIndex = 3
       Me._Command3_3.Text = "ほじょ"
       Me._Command3_3.UseVisualStyleBackColor = False
       '
       '_Command3_2
       '
       Me._Command3_2.BackColor = System.Drawing.SystemColors.Control
       Me._Command3_2.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command3_2.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command3.SetIndex(Me._Command3_2, CType(2, Short))
       Me._Command3_2.Location = New System.Drawing.Point(272, 178)
       Me._Command3_2.Name = "_Command3_2"
       Me._Command3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command3_2.Size = New System.Drawing.Size(92, 34)
       Me._Command3_2.TabIndex = 2
       Me._Command3_2.Text = "きもち"
       Me._Command3_2.UseVisualStyleBackColor = False
       '
       '_Command3_1
       '
       Me._Command3_1.BackColor = System.Drawing.SystemColors.Control
       Me._Command3_1.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command3_1.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command3.SetIndex(Me._Command3_1, CType(1, Short))
       Me._Command3_1.Location = New System.Drawing.Point(164, 178)
       Me._Command3_1.Name = "_Command3_1"
       Me._Command3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command3_1.Size = New System.Drawing.Size(92, 34)
       Me._Command3_1.TabIndex = 1
       Me._Command3_1.Text = "もくてき"
       Me._Command3_1.UseVisualStyleBackColor = False
       '
       '_Command3_0
       '
       Me._Command3_0.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command3_0.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command3_0.FlatAppearance.BorderSize = 0
       Me._Command3_0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte), True)
       Me._Command3_0.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command3.SetIndex(Me._Command3_0, CType(0, Short))
       Me._Command3_0.Location = New System.Drawing.Point(56, 178)
       Me._Command3_0.Name = "_Command3_0"
       Me._Command3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command3_0.Size = New System.Drawing.Size(92, 34)
       Me._Command3_0.TabIndex = 0
       Me._Command3_0.Text = "ひ と"
       Me._Command3_0.UseVisualStyleBackColor = False
       '
       '_Command4_4
       '
       Me._Command4_4.BackColor = System.Drawing.SystemColors.Control
       Me._Command4_4.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command4_4.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command4_.SetIndex(Me._Command4_4, CType(4, Short))
       Me._Command4_4.Location = New System.Drawing.Point(491, 646)
       Me._Command4_4.Name = "_Command4_4"
       Me._Command4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command4_4.Size = New System.Drawing.Size(92, 34)
       Me._Command4_4.TabIndex = 56
       Me._Command4_4.Text = "あさのかい"
       Me._Command4_4.UseVisualStyleBackColor = False
       '
       '_Command4_3
       '
       Me._Command4_3.BackColor = System.Drawing.SystemColors.Control
       Me._Command4_3.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command4_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me._Command4_3.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command4_.SetIndex(Me._Command4_3, CType(3, Short))
       Me._Command4_3.Location = New System.Drawing.Point(383, 646)
       Me._Command4_3.Name = "_Command4_3"
       Me._Command4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command4_3.Size = New System.Drawing.Size(92, 34)
       Me._Command4_3.TabIndex = 55
       Me._Command4_3.Text = "ほじょ"
       Me._Command4_3.UseVisualStyleBackColor = False
       '
       '_Command4_2
       '
       Me._Command4_2.BackColor = System.Drawing.SystemColors.Control
       Me._Command4_2.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command4_2.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command4_.SetIndex(Me._Command4_2, CType(2, Short))
       Me._Command4_2.Location = New System.Drawing.Point(275, 646)
       Me._Command4_2.Name = "_Command4_2"
       Me._Command4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command4_2.Size = New System.Drawing.Size(92, 34)
       Me._Command4_2.TabIndex = 54
       Me._Command4_2.Text = "きもち"
       Me._Command4_2.UseVisualStyleBackColor = False
       '
       '_Command4_1
       '
       Me._Command4_1.BackColor = System.Drawing.SystemColors.Control
       Me._Command4_1.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command4_1.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command4_.SetIndex(Me._Command4_1, CType(1, Short))
       Me._Command4_1.Location = New System.Drawing.Point(167, 646)
       Me._Command4_1.Name = "_Command4_1"
       Me._Command4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command4_1.Size = New System.Drawing.Size(92, 34)
       Me._Command4_1.TabIndex = 53
       Me._Command4_1.Text = "もくてき"
       Me._Command4_1.UseVisualStyleBackColor = False
       '
       '_Command4_0
       '
       Me._Command4_0.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command4_0.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command4_0.FlatAppearance.BorderSize = 0
       Me._Command4_0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte), True)
       Me._Command4_0.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command4_.SetIndex(Me._Command4_0, CType(0, Short))
       Me._Command4_0.Location = New System.Drawing.Point(59, 646)
       Me._Command4_0.Name = "_Command4_0"
       Me._Command4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command4_0.Size = New System.Drawing.Size(92, 34)
       Me._Command4_0.TabIndex = 52
       Me._Command4_0.Text = "ひ と"
       Me._Command4_0.UseVisualStyleBackColor = False
       '
       '_Command1_7
       '
       Me._Command1_7.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command1_7.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_7.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command1.SetIndex(Me._Command1_7, CType(7, Short))
       Me._Command1_7.Location = New System.Drawing.Point(769, 187)
       Me._Command1_7.Name = "_Command1_7"
       Me._Command1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_7.Size = New System.Drawing.Size(34, 28)
       Me._Command1_7.TabIndex = 12
       Me._Command1_7.Text = "８"
       Me._Command1_7.UseVisualStyleBackColor = False
       '
       '_Command1_6
       '
       Me._Command1_6.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command1_6.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_6.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command1.SetIndex(Me._Command1_6, CType(6, Short))
       Me._Command1_6.Location = New System.Drawing.Point(725, 187)
       Me._Command1_6.Name = "_Command1_6"
       Me._Command1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_6.Size = New System.Drawing.Size(34, 28)
       Me._Command1_6.TabIndex = 11
       Me._Command1_6.Text = "７"
       Me._Command1_6.UseVisualStyleBackColor = False
       '
       '_Command1_5
       '
       Me._Command1_5.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command1_5.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_5.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command1.SetIndex(Me._Command1_5, CType(5, Short))
       Me._Command1_5.Location = New System.Drawing.Point(681, 187)
       Me._Command1_5.Name = "_Command1_5"
       Me._Command1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_5.Size = New System.Drawing.Size(34, 28)
       Me._Command1_5.TabIndex = 10
       Me._Command1_5.Text = "６"
       Me._Command1_5.UseVisualStyleBackColor = False
       '
       '_Command1_4
       '
       Me._Command1_4.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command1_4.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_4.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command1.SetIndex(Me._Command1_4, CType(4, Short))
       Me._Command1_4.Location = New System.Drawing.Point(637, 187)
       Me._Command1_4.Name = "_Command1_4"
       Me._Command1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_4.Size = New System.Drawing.Size(34, 28)
       Me._Command1_4.TabIndex = 9
       Me._Command1_4.Text = "５"
       Me._Command1_4.UseVisualStyleBackColor = False
       '
       '_Command1_3
       '
       Me._Command1_3.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command1_3.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_3.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command1.SetIndex(Me._Command1_3, CType(3, Short))
       Me._Command1_3.Location = New System.Drawing.Point(769, 150)
       Me._Command1_3.Name = "_Command1_3"
       Me._Command1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_3.Size = New System.Drawing.Size(34, 28)
       Me._Command1_3.TabIndex = 8
       Me._Command1_3.Text = "４"
       Me._Command1_3.UseVisualStyleBackColor = False
       '
       '_Command1_2
       '
       Me._Command1_2.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command1_2.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_2.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command1.SetIndex(Me._Command1_2, CType(2, Short))
       Me._Command1_2.Location = New System.Drawing.Point(725, 150)
       Me._Command1_2.Name = "_Command1_2"
       Me._Command1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_2.Size = New System.Drawing.Size(34, 28)
       Me._Command1_2.TabIndex = 7
       Me._Command1_2.Text = "３"
       Me._Command1_2.UseVisualStyleBackColor = False
       '
       '_Command1_1
       '
       Me._Command1_1.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command1.SetIndex(Me._Command1_1, CType(1, Short))
       Me._Command1_1.Location = New System.Drawing.Point(681, 150)
       Me._Command1_1.Name = "_Command1_1"
       Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_1.Size = New System.Drawing.Size(34, 28)
       Me._Command1_1.TabIndex = 6
       Me._Command1_1.Text = "２"
       Me._Command1_1.UseVisualStyleBackColor = False
       '
       '_Command1_0
       '
       Me._Command1_0.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command1.SetIndex(Me._Command1_0, CType(0, Short))
       Me._Command1_0.Location = New System.Drawing.Point(637, 150)
       Me._Command1_0.Name = "_Command1_0"
       Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command1_0.Size = New System.Drawing.Size(34, 28)
       Me._Command1_0.TabIndex = 5
       Me._Command1_0.Text = "１"
       Me._Command1_0.UseVisualStyleBackColor = False
       '
       '_Command2_7
       '
       Me._Command2_7.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command2_7.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command2_7.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command2_.SetIndex(Me._Command2_7, CType(7, Short))
       Me._Command2_7.Location = New System.Drawing.Point(769, 653)
       Me._Command2_7.Name = "_Command2_7"
       Me._Command2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command2_7.Size = New System.Drawing.Size(34, 28)
       Me._Command2_7.TabIndex = 66
       Me._Command2_7.Text = "８"
       Me._Command2_7.UseVisualStyleBackColor = False
       '
       '_Command2_6
       '
       Me._Command2_6.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command2_6.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command2_6.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command2_.SetIndex(Me._Command2_6, CType(6, Short))
       Me._Command2_6.Location = New System.Drawing.Point(725, 653)
       Me._Command2_6.Name = "_Command2_6"
       Me._Command2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command2_6.Size = New System.Drawing.Size(34, 28)
       Me._Command2_6.TabIndex = 65
       Me._Command2_6.Text = "７"
       Me._Command2_6.UseVisualStyleBackColor = False
       '
       '_Command2_5
       '
       Me._Command2_5.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command2_5.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command2_5.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command2_.SetIndex(Me._Command2_5, CType(5, Short))
       Me._Command2_5.Location = New System.Drawing.Point(681, 653)
       Me._Command2_5.Name = "_Command2_5"
       Me._Command2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command2_5.Size = New System.Drawing.Size(34, 28)
       Me._Command2_5.TabIndex = 64
       Me._Command2_5.Text = "６"
       Me._Command2_5.UseVisualStyleBackColor = False
       '
       '_Command2_4
       '
       Me._Command2_4.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command2_4.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command2_4.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command2_.SetIndex(Me._Command2_4, CType(4, Short))
       Me._Command2_4.Location = New System.Drawing.Point(637, 653)
       Me._Command2_4.Name = "_Command2_4"
       Me._Command2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command2_4.Size = New System.Drawing.Size(34, 28)
       Me._Command2_4.TabIndex = 63
       Me._Command2_4.Text = "５"
       Me._Command2_4.UseVisualStyleBackColor = False
       '
       '_Command2_3
       '
       Me._Command2_3.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command2_3.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command2_3.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command2_.SetIndex(Me._Command2_3, CType(3, Short))
       Me._Command2_3.Location = New System.Drawing.Point(769, 619)
       Me._Command2_3.Name = "_Command2_3"
       Me._Command2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command2_3.Size = New System.Drawing.Size(34, 28)
       Me._Command2_3.TabIndex = 62
       Me._Command2_3.Text = "４"
       Me._Command2_3.UseVisualStyleBackColor = False
       '
       '_Command2_2
       '
       Me._Command2_2.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command2_2.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command2_2.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command2_.SetIndex(Me._Command2_2, CType(2, Short))
       Me._Command2_2.Location = New System.Drawing.Point(725, 619)
       Me._Command2_2.Name = "_Command2_2"
       Me._Command2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command2_2.Size = New System.Drawing.Size(34, 28)
       Me._Command2_2.TabIndex = 61
       Me._Command2_2.Text = "３"
       Me._Command2_2.UseVisualStyleBackColor = False
       '
       '_Command2_1
       '
       Me._Command2_1.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command2_1.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command2_1.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command2_.SetIndex(Me._Command2_1, CType(1, Short))
       Me._Command2_1.Location = New System.Drawing.Point(681, 619)
       Me._Command2_1.Name = "_Command2_1"
       Me._Command2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command2_1.Size = New System.Drawing.Size(34, 28)
       Me._Command2_1.TabIndex = 60
       Me._Command2_1.Text = "２"
       Me._Command2_1.UseVisualStyleBackColor = False
       '
       '_Command2_0
       '
       Me._Command2_0.BackColor = System.Drawing.SystemColors.ControlLight
       Me._Command2_0.Cursor = System.Windows.Forms.Cursors.Default
       Me._Command2_0.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command2_.SetIndex(Me._Command2_0, CType(0, Short))
       Me._Command2_0.Location = New System.Drawing.Point(637, 619)
       Me._Command2_0.Name = "_Command2_0"
       Me._Command2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Command2_0.Size = New System.Drawing.Size(34, 28)
       Me._Command2_0.TabIndex = 59
       Me._Command2_0.Text = "１"
       Me._Command2_0.UseVisualStyleBackColor = False
       '
       'Command5
       '
       Me.Command5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
       Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
       Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command5.Location = New System.Drawing.Point(792, 72)
       Me.Command5.Name = "Command5"
       Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.Command5.Size = New System.Drawing.Size(70, 35)
       Me.Command5.TabIndex = 15
       Me.Command5.Text = "全て消す"
       Me.Command5.UseVisualStyleBackColor = False
       '
       'Command4
       '
       Me.Command4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
       Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
       Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command4.Location = New System.Drawing.Point(792, 27)
       Me.Command4.Name = "Command4"
       Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.Command4.Size = New System.Drawing.Size(70, 35)
       Me.Command4.TabIndex = 14
       Me.Command4.Text = "１つ消す"
       Me.Command4.UseVisualStyleBackColor = False
       '
       'Command2
       '
       Me.Command2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
       Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
       Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Command2.Location = New System.Drawing.Point(863, 620)
       Me.Command2.Name = "Command2"
       Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.Command2.Size = New System.Drawing.Size(130, 75)
       Me.Command2.TabIndex = 13
       Me.Command2.Text = "おわる"
       Me.Command2.UseVisualStyleBackColor = False
       '
       'Text1
       '
       Me.Text1.AcceptsReturn = True
       Me.Text1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.None
       Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
       Me.Text1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me.Text1.ImeMode = System.Windows.Forms.ImeMode.Disable
       Me.Text1.Location = New System.Drawing.Point(365, 264)
       Me.Text1.MaxLength = 0
       Me.Text1.Name = "Text1"
       Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.Text1.Size = New System.Drawing.Size(0, 12)
       Me.Text1.TabIndex = 1
       '
       '_Label3_1
       '
       Me._Label3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(154, Byte), Integer))
       Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
       Me._Label3_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me._Label3_1.ForeColor = System.Drawing.Color.White
       Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
       Me._Label3_1.Location = New System.Drawing.Point(62, 152)
       Me._Label3_1.Name = "_Label3_1"
       Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Label3_1.Size = New System.Drawing.Size(116, 19)
       Me._Label3_1.TabIndex = 18
       Me._Label3_1.Text = "Ａ　カテゴリー"
       '
       '_Image6_4
       '
       Me._Image6_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
       Me._Image6_4.Cursor = System.Windows.Forms.Cursors.Default
       Me.Image6.SetIndex(Me._Image6_4, CType(4, Short))
       Me._Image6_4.Location = New System.Drawing.Point(635, 22)
       Me._Image6_4.Name = "_Image6_4"
       Me._Image6_4.Size = New System.Drawing.Size(120, 90)
       Me._Image6_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
       Me._Image6_4.TabIndex = 26
       Me._Image6_4.TabStop = False
       '
       '_Image6_3
       '
       Me._Image6_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
       Me._Image6_3.Cursor = System.Windows.Forms.Cursors.Default
       Me.Image6.SetIndex(Me._Image6_3, CType(3, Short))
       Me._Image6_3.Location = New System.Drawing.Point(489, 22)
       Me._Image6_3.Name = "_Image6_3"
       Me._Image6_3.Size = New System.Drawing.Size(120, 90)
       Me._Image6_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
       Me._Image6_3.TabIndex = 27
       Me._Image6_3.TabStop = False
       '
       '_Image6_2
       '
       Me._Image6_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
       Me._Image6_2.Cursor = System.Windows.Forms.Cursors.Default
       Me.Image6.SetIndex(Me._Image6_2, CType(2, Short))
       Me._Image6_2.Location = New System.Drawing.Point(343, 22)
       Me._Image6_2.Name = "_Image6_2"
       Me._Image6_2.Size = New System.Drawing.Size(120, 90)
       Me._Image6_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
       Me._Image6_2.TabIndex = 28
       Me._Image6_2.TabStop = False
       '
       '_Image6_1
       '
       Me._Image6_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
       Me._Image6_1.Cursor = System.Windows.Forms.Cursors.Default
       Me.Image6.SetIndex(Me._Image6_1, CType(1, Short))
       Me._Image6_1.Location = New System.Drawing.Point(197, 22)
       Me._Image6_1.Name = "_Image6_1"
       Me._Image6_1.Size = New System.Drawing.Size(120, 90)
       Me._Image6_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
       Me._Image6_1.TabIndex = 29
       Me._Image6_1.TabStop = False
       '
       '_Image6_0
       '
       Me._Image6_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
       Me._Image6_0.Cursor = System.Windows.Forms.Cursors.Default
       Me.Image6.SetIndex(Me._Image6_0, CType(0, Short))
       Me._Image6_0.Location = New System.Drawing.Point(51, 22)
       Me._Image6_0.Name = "_Image6_0"
       Me._Image6_0.Size = New System.Drawing.Size(120, 90)
       Me._Image6_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
       Me._Image6_0.TabIndex = 30
       Me._Image6_0.TabStop = False
       '
       '_Shape1_0
       '
       Me._Shape1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
       Me.Shape1.SetIndex(Me._Shape1_0, CType(0, Short))
       Me._Shape1_0.Location = New System.Drawing.Point(82, 234)
       Me._Shape1_0.Name = "_Shape1_0"
       Me._Shape1_0.Size = New System.Drawing.Size(224, 169)
       Me._Shape1_0.TabIndex = 37
       '
       '_Shape1_1
       '
       Me._Shape1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
       Me.Shape1.SetIndex(Me._Shape1_1, CType(1, Short))
       Me._Shape1_1.Location = New System.Drawing.Point(341, 234)
       Me._Shape1_1.Name = "_Shape1_1"
       Me._Shape1_1.Size = New System.Drawing.Size(224, 169)
       Me._Shape1_1.TabIndex = 38
       '
       '_Shape1_2
       '
       Me._Shape1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
       Me.Shape1.SetIndex(Me._Shape1_2, CType(2, Short))
       Me._Shape1_2.Location = New System.Drawing.Point(600, 234)
       Me._Shape1_2.Name = "_Shape1_2"
       Me._Shape1_2.Size = New System.Drawing.Size(224, 169)
       Me._Shape1_2.TabIndex = 39
       '
       '_Image1_1
       '
       Me._Image1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me._Image1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
       Me._Image1_1.Cursor = System.Windows.Forms.Cursors.Arrow
       Me.Image1.SetIndex(Me._Image1_1, CType(1, Short))
       Me._Image1_1.Location = New System.Drawing.Point(353, 244)
       Me._Image1_1.Name = "_Image1_1"
       Me._Image1_1.Size = New System.Drawing.Size(200, 150)
       Me._Image1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
       Me._Image1_1.TabIndex = 46
       Me._Image1_1.TabStop = False
       '
       '_Image1_2
       '
       Me._Image1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me._Image1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
       Me._Image1_2.Cursor = System.Windows.Forms.Cursors.Arrow
       Me.Image1.SetIndex(Me._Image1_2, CType(2, Short))
       Me._Image1_2.Location = New System.Drawing.Point(612, 245)
       Me._Image1_2.Name = "_Image1_2"
       Me._Image1_2.Size = New System.Drawing.Size(200, 150)
       Me._Image1_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
       Me._Image1_2.TabIndex = 46
       Me._Image1_2.TabStop = False
       '
       '_Image1_0
       '
       Me._Image1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me._Image1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
       Me._Image1_0.Cursor = System.Windows.Forms.Cursors.Arrow
       Me.Image1.SetIndex(Me._Image1_0, CType(0, Short))
       Me._Image1_0.Location = New System.Drawing.Point(94, 244)
       Me._Image1_0.Name = "_Image1_0"
       Me._Image1_0.Size = New System.Drawing.Size(200, 150)
       Me._Image1_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
       Me._Image1_0.TabIndex = 46
       Me._Image1_0.TabStop = False
       '
       '_Image2_1
       '
       Me._Image2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me._Image2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
       Me._Image2_1.Cursor = System.Windows.Forms.Cursors.Arrow
       Me.Image2.SetIndex(Me._Image2_1, CType(1, Short))
       Me._Image2_1.Location = New System.Drawing.Point(353, 444)
       Me._Image2_1.Name = "_Image2_1"
       Me._Image2_1.Size = New System.Drawing.Size(200, 150)
       Me._Image2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
       Me._Image2_1.TabIndex = 46
       Me._Image2_1.TabStop = False
       '
       '_Image2_2
       '
       Me._Image2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me._Image2_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
       Me._Image2_2.Cursor = System.Windows.Forms.Cursors.Arrow
       Me.Image2.SetIndex(Me._Image2_2, CType(2, Short))
       Me._Image2_2.Location = New System.Drawing.Point(612, 444)
       Me._Image2_2.Name = "_Image2_2"
       Me._Image2_2.Size = New System.Drawing.Size(200, 150)
       Me._Image2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
       Me._Image2_2.TabIndex = 46
       Me._Image2_2.TabStop = False
       '
       '_Image2_0
       '
       Me._Image2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me._Image2_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
       Me._Image2_0.Cursor = System.Windows.Forms.Cursors.Arrow
       Me.Image2.SetIndex(Me._Image2_0, CType(0, Short))
       Me._Image2_0.Location = New System.Drawing.Point(95, 443)
       Me._Image2_0.Name = "_Image2_0"
       Me._Image2_0.Size = New System.Drawing.Size(200, 150)
       Me._Image2_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
       Me._Image2_0.TabIndex = 46
       Me._Image2_0.TabStop = False
       '
       'Button1
       '
       Me.Button1.Location = New System.Drawing.Point(900, 27)
       Me.Button1.Name = "Button1"
       Me.Button1.Size = New System.Drawing.Size(70, 35)
       Me.Button1.TabIndex = 16
       Me.Button1.Text = "音声再生"
       Me.Button1.UseVisualStyleBackColor = True
       '
       'Button2
       '
       Me.Button2.Location = New System.Drawing.Point(900, 70)
       Me.Button2.Name = "Button2"
       Me.Button2.Size = New System.Drawing.Size(70, 35)
       Me.Button2.TabIndex = 17
       Me.Button2.Text = "印 刷"
       Me.Button2.UseVisualStyleBackColor = True
       '
       'PrintPreviewDialog1
       '
       Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
       Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
       Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
       Me.PrintPreviewDialog1.Enabled = True
       Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
       Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
       Me.PrintPreviewDialog1.Visible = False
       '
       'Label5
       '
       Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer))
       Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
       Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.Label5.ForeColor = System.Drawing.Color.White
       Me.Label5.Location = New System.Drawing.Point(608, 154)
       Me.Label5.Name = "Label5"
       Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.Label5.Size = New System.Drawing.Size(20, 56)
       Me.Label5.TabIndex = 44
       Me.Label5.Text = "ブロック"
       '
       '_Shape1_3
       '
       Me._Shape1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
       Me._Shape1_3.Location = New System.Drawing.Point(82, 433)
       Me._Shape1_3.Name = "_Shape1_3"
       Me._Shape1_3.Size = New System.Drawing.Size(224, 169)
       Me._Shape1_3.TabIndex = 49
       '
       '_Shape1_4
       '
       Me._Shape1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
       Me._Shape1_4.Location = New System.Drawing.Point(341, 433)
       Me._Shape1_4.Name = "_Shape1_4"
       Me._Shape1_4.Size = New System.Drawing.Size(224, 169)
       Me._Shape1_4.TabIndex = 50
       '
       '_Shape1_5
       '
       Me._Shape1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
       Me._Shape1_5.Location = New System.Drawing.Point(600, 433)
       Me._Shape1_5.Name = "_Shape1_5"
       Me._Shape1_5.Size = New System.Drawing.Size(224, 169)
       Me._Shape1_5.TabIndex = 51
       '
       'Label6
       '
       Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(154, Byte), Integer))
       Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
       Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.Label6.ForeColor = System.Drawing.Color.White
       Me.Label6.Location = New System.Drawing.Point(65, 621)
       Me.Label6.Name = "Label6"
       Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.Label6.Size = New System.Drawing.Size(118, 19)
       Me.Label6.TabIndex = 57
       Me.Label6.Text = "Ｂ　カテゴリー"
       '
       'Label10
       '
       Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Label10.Location = New System.Drawing.Point(26, 133)
       Me.Label10.Name = "Label10"
       Me.Label10.Size = New System.Drawing.Size(812, 280)
       Me.Label10.TabIndex = 69
       '
       'Label11
       '
       Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Label11.Location = New System.Drawing.Point(25, 424)
       Me.Label11.Name = "Label11"
       Me.Label11.Size = New System.Drawing.Size(813, 280)
       Me.Label11.TabIndex = 70
       '
       'Img2
       '
       Me.Img2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me.Img2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
       Me.Img2.Cursor = System.Windows.Forms.Cursors.Arrow
       Me.Img2.Location = New System.Drawing.Point(865, 149)
       Me.Img2.Name = "Img2"
       Me.Img2.Size = New System.Drawing.Size(116, 87)
       Me.Img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
       Me.Img2.TabIndex = 72
       Me.Img2.TabStop = False
       '
       'PictureBox2
       '
       Me.PictureBox2.Location = New System.Drawing.Point(852, 436)
       Me.PictureBox2.Name = "PictureBox2"
       Me.PictureBox2.Size = New System.Drawing.Size(58, 73)
       Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
       Me.PictureBox2.TabIndex = 74
       Me.PictureBox2.TabStop = False
       '
       'PictureBox3
       '
       Me.PictureBox3.Location = New System.Drawing.Point(921, 437)
       Me.PictureBox3.Name = "PictureBox3"
       Me.PictureBox3.Size = New System.Drawing.Size(58, 73)
       Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
       Me.PictureBox3.TabIndex = 75
       Me.PictureBox3.TabStop = False
       '
       'PrintDialog1
       '
       Me.PrintDialog1.UseEXDialog = True
       '
       'Label2
       '
       Me.Label2.BackColor = System.Drawing.Color.Transparent
       Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
       Me.Label2.Location = New System.Drawing.Point(15, 12)
       Me.Label2.Name = "Label2"
       Me.Label2.Size = New System.Drawing.Size(986, 112)
       Me.Label2.TabIndex = 106
       '
       'PictureBox1
       '
       Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
       Me.PictureBox1.Location = New System.Drawing.Point(38, 142)
       Me.PictureBox1.Name = "PictureBox1"
       Me.PictureBox1.Size = New System.Drawing.Size(788, 82)
       Me.PictureBox1.TabIndex = 107
       Me.PictureBox1.TabStop = False
       '
       'PictureBox4
       '
       Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
       Me.PictureBox4.Location = New System.Drawing.Point(38, 610)
       Me.PictureBox4.Name = "PictureBox4"
       Me.PictureBox4.Size = New System.Drawing.Size(788, 82)
       Me.PictureBox4.TabIndex = 108
       Me.PictureBox4.TabStop = False
       '
       'Label4
       '
       Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
       Me.Label4.Location = New System.Drawing.Point(856, 142)
       Me.Label4.Name = "Label4"
       Me.Label4.Size = New System.Drawing.Size(134, 104)
       Me.Label4.TabIndex = 109
       '
       'PictureBox5
       '
       Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
       Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
       Me.PictureBox5.Location = New System.Drawing.Point(52, 234)
       Me.PictureBox5.Name = "PictureBox5"
       Me.PictureBox5.Size = New System.Drawing.Size(27, 43)
       Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
       Me.PictureBox5.TabIndex = 110
       Me.PictureBox5.TabStop = False
       '
       'PictureBox6
       '
       Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
       Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
       Me.PictureBox6.Location = New System.Drawing.Point(312, 234)
       Me.PictureBox6.Name = "PictureBox6"
       Me.PictureBox6.Size = New System.Drawing.Size(27, 43)
       Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
       Me.PictureBox6.TabIndex = 111
       Me.PictureBox6.TabStop = False
       '
       'PictureBox7
       '
       Me.PictureBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
       Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
       Me.PictureBox7.Location = New System.Drawing.Point(571, 234)
       Me.PictureBox7.Name = "PictureBox7"
       Me.PictureBox7.Size = New System.Drawing.Size(27, 43)
       Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
       Me.PictureBox7.TabIndex = 112
       Me.PictureBox7.TabStop = False
       '
       'PictureBox8
       '
       Me.PictureBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
       Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
       Me.PictureBox8.Location = New System.Drawing.Point(52, 433)
       Me.PictureBox8.Name = "PictureBox8"
       Me.PictureBox8.Size = New System.Drawing.Size(27, 43)
       Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
       Me.PictureBox8.TabIndex = 113
       Me.PictureBox8.TabStop = False
       '
       'PictureBox9
       '
       Me.PictureBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
       Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
       Me.PictureBox9.Location = New System.Drawing.Point(312, 433)
       Me.PictureBox9.Name = "PictureBox9"
       Me.PictureBox9.Size = New System.Drawing.Size(27, 43)
       Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
       Me.PictureBox9.TabIndex = 114
       Me.PictureBox9.TabStop = False
       '
       'PictureBox10
       '
       Me.PictureBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
       Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
       Me.PictureBox10.Location = New System.Drawing.Point(571, 433)
       Me.PictureBox10.Name = "PictureBox10"
       Me.PictureBox10.Size = New System.Drawing.Size(27, 43)
       Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
       Me.PictureBox10.TabIndex = 115
       Me.PictureBox10.TabStop = False
       '
       'Label7
       '
       Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
       Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
       Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
       Me.Label7.Location = New System.Drawing.Point(929, 365)
       Me.Label7.Name = "Label7"
       Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.Label7.Size = New System.Drawing.Size(65, 16)
       Me.Label7.TabIndex = 118
       Me.Label7.Text = "Ver.3.0"
       '
       '_Label1_1
       '
       Me._Label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
       Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
       Me._Label1_1.Font = New System.Drawing.Font("AR Pマッチ体B", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me._Label1_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
       Me._Label1_1.Location = New System.Drawing.Point(846, 334)
       Me._Label1_1.Name = "_Label1_1"
       Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me._Label1_1.Size = New System.Drawing.Size(122, 25)
       Me._Label1_1.TabIndex = 117
       Me._Label1_1.Text = "つたえよう"
       '
       'Label9
       '
       Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
       Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
       Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
       Me.Label9.Location = New System.Drawing.Point(902, 389)
       Me.Label9.Name = "Label9"
       Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.Label9.Size = New System.Drawing.Size(84, 17)
       Me.Label9.TabIndex = 116
       Me.Label9.Text = "Bｙ　Braretor"
       '
       'PictureBox11
       '
       Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
       Me.PictureBox11.Location = New System.Drawing.Point(926, 576)
       Me.PictureBox11.Name = "PictureBox11"
       Me.PictureBox11.Size = New System.Drawing.Size(77, 26)
       Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
       Me.PictureBox11.TabIndex = 124
       Me.PictureBox11.TabStop = False
       '
       'PictureBox12
       '
       Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
       Me.PictureBox12.Location = New System.Drawing.Point(960, 300)
       Me.PictureBox12.Name = "PictureBox12"
       Me.PictureBox12.Size = New System.Drawing.Size(37, 32)
       Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
       Me.PictureBox12.TabIndex = 126
       Me.PictureBox12.TabStop = False
       '
       'Label8
       '
       Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer))
       Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
       Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.Label8.ForeColor = System.Drawing.Color.White
       Me.Label8.Location = New System.Drawing.Point(608, 622)
       Me.Label8.Name = "Label8"
       Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.Label8.Size = New System.Drawing.Size(24, 56)
       Me.Label8.TabIndex = 127
       Me.Label8.Text = "ブロック"
       '
       'CardBoardForm
       '
       Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
       Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
       Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
       Me.ClientSize = New System.Drawing.Size(1016, 716)
       Me.Controls.Add(Me.Label8)
       Me.Controls.Add(Me.PictureBox12)
       Me.Controls.Add(Me.PictureBox11)
       Me.Controls.Add(Me.Label7)
       Me.Controls.Add(Me._Label1_1)
       Me.Controls.Add(Me.Label9)
       Me.Controls.Add(Me.PictureBox10)
       Me.Controls.Add(Me.PictureBox9)
       Me.Controls.Add(Me.PictureBox8)
       Me.Controls.Add(Me.PictureBox7)
       Me.Controls.Add(Me.PictureBox6)
       Me.Controls.Add(Me.PictureBox5)
       Me.Controls.Add(Me.PictureBox3)
       Me.Controls.Add(Me.PictureBox2)
       Me.Controls.Add(Me.Img2)
       Me.Controls.Add(Me._Image1_0)
       Me.Controls.Add(Me._Image1_1)
       Me.Controls.Add(Me._Command2_7)
       Me.Controls.Add(Me._Command2_6)
       Me.Controls.Add(Me._Command2_5)
       Me.Controls.Add(Me._Command2_4)
       Me.Controls.Add(Me._Command2_3)
       Me.Controls.Add(Me._Command2_2)
       Me.Controls.Add(Me._Command2_1)
       Me.Controls.Add(Me._Command2_0)
       Me.Controls.Add(Me._Command4_4)
       Me.Controls.Add(Me._Command4_3)
       Me.Controls.Add(Me._Command4_2)
       Me.Controls.Add(Me._Command4_1)
       Me.Controls.Add(Me._Command4_0)
       Me.Controls.Add(Me.Label6)
       Me.Controls.Add(Me._Image2_0)
       Me.Controls.Add(Me._Image2_1)
       Me.Controls.Add(Me._Image2_2)
       Me.Controls.Add(Me._Shape1_5)
       Me.Controls.Add(Me.Label5)
       Me.Controls.Add(Me.Button2)
       Me.Controls.Add(Me.Button1)
       Me.Controls.Add(Me._Command1_7)
       Me.Controls.Add(Me._Command1_6)
       Me.Controls.Add(Me.Command5)
       Me.Controls.Add(Me.Command4)
       Me.Controls.Add(Me._Command3_4)
       Me.Controls.Add(Me._Command3_3)
       Me.Controls.Add(Me._Command3_2)
       Me.Controls.Add(Me._Command3_1)
       Me.Controls.Add(Me._Command3_0)
       Me.Controls.Add(Me._Command1_5)
       Me.Controls.Add(Me.Command2)
       Me.Controls.Add(Me._Command1_4)
       Me.Controls.Add(Me._Command1_3)
       Me.Controls.Add(Me._Command1_2)
       Me.Controls.Add(Me._Command1_1)
       Me.Controls.Add(Me._Command1_0)
       Me.Controls.Add(Me.Text1)
       Me.Controls.Add(Me._Label3_1)
       Me.Controls.Add(Me._Image6_4)
       Me.Controls.Add(Me._Image6_3)
       Me.Controls.Add(Me._Image6_2)
       Me.Controls.Add(Me._Image6_1)
       Me.Controls.Add(Me._Image6_0)
       Me.Controls.Add(Me._Image1_2)
       Me.Controls.Add(Me._Shape1_1)
       Me.Controls.Add(Me._Shape1_2)
       Me.Controls.Add(Me._Shape1_3)
       Me.Controls.Add(Me._Shape1_4)
       Me.Controls.Add(Me._Shape1_0)
       Me.Controls.Add(Me.Label2)
       Me.Controls.Add(Me.PictureBox1)
       Me.Controls.Add(Me.Label10)
       Me.Controls.Add(Me.PictureBox4)
       Me.Controls.Add(Me.Label11)
       Me.Controls.Add(Me.Label4)
       Me.Cursor = System.Windows.Forms.Cursors.Default
       Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.KeyPreview = True
       Me.Location = New System.Drawing.Point(130, 134)
       Me.Name = "CardBoardForm"
       Me.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
       Me.Text = "つたえよう　Ver.3  モード ２"
       CType(Me._Image6_4, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me._Image6_3, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me._Image6_2, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me._Image6_1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me._Image6_0, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.Command3, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.Command2_, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.Command4_, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me._Image1_1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me._Image1_2, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me._Image1_0, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me._Image2_1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me._Image2_2, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me._Image2_0, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.Image6, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.Shape1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.Img2, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
       CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
       Me.ResumeLayout(False)
       Me.PerformLayout()

   End Sub
End Class
