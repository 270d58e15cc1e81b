<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.M1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.M11ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.M2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.M21ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.M22ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.M23ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.M24ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.M3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.M31ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.M32ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.M33ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M1ToolStripMenuItem, Me.M2ToolStripMenuItem, Me.M3ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 24)
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'M1ToolStripMenuItem
        '
        Me.M1ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M11ToolStripMenuItem, Me.ToolStripMenuItem2})
        Me.M1ToolStripMenuItem.Text = "Soubor/File"
        Me.M1ToolStripMenuItem.Name = "M1ToolStripMenuItem"
        '
        'M11ToolStripMenuItem
        '
        Me.M11ToolStripMenuItem.Name = "M11ToolStripMenuItem"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        '
        'M2ToolStripMenuItem
        '
        Me.M2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M21ToolStripMenuItem, Me.M22ToolStripMenuItem, Me.M23ToolStripMenuItem, Me.M24ToolStripMenuItem})
        Me.M2ToolStripMenuItem.Text = "Suroviny/Raw materials"
        Me.M2ToolStripMenuItem.Name = "M2ToolStripMenuItem"
        '
        'M21ToolStripMenuItem
        '
        Me.M21ToolStripMenuItem.Name = "M21ToolStripMenuItem"
        '
        'M22ToolStripMenuItem
        '
        Me.M22ToolStripMenuItem.Name = "M22ToolStripMenuItem"
        '
        'M23ToolStripMenuItem
        '
        Me.M23ToolStripMenuItem.Name = "M23ToolStripMenuItem"
        '
        'M24ToolStripMenuItem
        '
        Me.M24ToolStripMenuItem.Name = "M24ToolStripMenuItem"
        '
        'M3ToolStripMenuItem
        '
        Me.M3ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M31ToolStripMenuItem, Me.M32ToolStripMenuItem, Me.M33ToolStripMenuItem})
        Me.M3ToolStripMenuItem.Text = "Nastavení/Settings"
        Me.M3ToolStripMenuItem.Name = "M3ToolStripMenuItem"
        '
        'M31ToolStripMenuItem
        '
        Me.M31ToolStripMenuItem.Name = "M31ToolStripMenuItem"
        '
        'M32ToolStripMenuItem
        '
        Me.M32ToolStripMenuItem.Name = "M32ToolStripMenuItem"
        '
        'M33ToolStripMenuItem
        '
        Me.M33ToolStripMenuItem.Name = "M33ToolStripMenuItem"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 32)
        Me.Label2.Name = "Label2"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(152, 29)
        Me.TextBox2.Size = New System.Drawing.Size(50, 20)
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Name = "TextBox2"
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(12, 55)
        Me.ListBox1.Size = New System.Drawing.Size(190, 264)
        Me.ListBox1.Name = "ListBox1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 328)
        Me.Label1.Name = "Label1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(152, 325)
        Me.TextBox1.Size = New System.Drawing.Size(50, 20)
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Name = "TextBox1"
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(12, 351)
        Me.ListBox2.Size = New System.Drawing.Size(190, 238)
        Me.ListBox2.Name = "ListBox2"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView1.Location = New System.Drawing.Point(215, 29)
        Me.DataGridView1.Size = New System.Drawing.Size(300, 300)
        Me.DataGridView1.Name = "DataGridView1"
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.Width = 180
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "kg"
        Me.Column2.Width = 70
        Me.Column2.Name = "Column2"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(215, 340)
        Me.Button7.Size = New System.Drawing.Size(145, 28)
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Name = "Button7"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(370, 340)
        Me.Button3.Size = New System.Drawing.Size(145, 28)
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Name = "Button3"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(215, 375)
        Me.Button1.Size = New System.Drawing.Size(145, 28)
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Name = "Button1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(370, 375)
        Me.Button2.Size = New System.Drawing.Size(145, 28)
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Name = "Button2"
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton1, Me.RadioButton2})
        Me.Panel1.Location = New System.Drawing.Point(215, 410)
        Me.Panel1.Size = New System.Drawing.Size(300, 52)
        Me.Panel1.Name = "Panel1"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(3, 3)
        Me.RadioButton1.Name = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(3, 27)
        Me.RadioButton2.Name = "RadioButton2"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(215, 470)
        Me.Button9.Size = New System.Drawing.Size(145, 28)
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Name = "Button9"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column4})
        Me.DataGridView2.Location = New System.Drawing.Point(530, 29)
        Me.DataGridView2.Size = New System.Drawing.Size(220, 300)
        Me.DataGridView2.Name = "DataGridView2"
        '
        'Column3
        '
        Me.Column3.HeaderText = ""
        Me.Column3.Width = 90
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "%"
        Me.Column4.Width = 80
        Me.Column4.Name = "Column4"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(530, 343)
        Me.Label4.Name = "Label4"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(680, 340)
        Me.TextBox4.Size = New System.Drawing.Size(70, 20)
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Name = "TextBox4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(530, 370)
        Me.Label5.Name = "Label5"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(680, 367)
        Me.TextBox5.Size = New System.Drawing.Size(70, 20)
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Name = "TextBox5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(530, 397)
        Me.Label6.Name = "Label6"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(680, 394)
        Me.TextBox6.Size = New System.Drawing.Size(70, 20)
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Name = "TextBox6"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(530, 424)
        Me.Label7.Name = "Label7"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(680, 421)
        Me.TextBox7.Size = New System.Drawing.Size(70, 20)
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Name = "TextBox7"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(765, 29)
        Me.Label8.Name = "Label8"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(765, 47)
        Me.TextBox8.Size = New System.Drawing.Size(220, 20)
        Me.TextBox8.Name = "TextBox8"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(765, 73)
        Me.Label9.Name = "Label9"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(765, 91)
        Me.TextBox9.Size = New System.Drawing.Size(220, 20)
        Me.TextBox9.Name = "TextBox9"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(765, 117)
        Me.Button4.Size = New System.Drawing.Size(220, 28)
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Name = "Button4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(765, 163)
        Me.Label3.Name = "Label3"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(935, 160)
        Me.TextBox3.Size = New System.Drawing.Size(50, 20)
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Name = "TextBox3"
        '
        'ListBox3
        '
        Me.ListBox3.Location = New System.Drawing.Point(765, 186)
        Me.ListBox3.Size = New System.Drawing.Size(220, 199)
        Me.ListBox3.Name = "ListBox3"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(765, 392)
        Me.Label10.Name = "Label10"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(765, 410)
        Me.TextBox10.Size = New System.Drawing.Size(145, 20)
        Me.TextBox10.Name = "TextBox10"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(915, 408)
        Me.Button8.Size = New System.Drawing.Size(70, 24)
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Name = "Button8"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(765, 440)
        Me.Button5.Size = New System.Drawing.Size(107, 28)
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Name = "Button5"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(878, 440)
        Me.Button6.Size = New System.Drawing.Size(107, 28)
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Name = "Button6"
        '
        'Panel2
        '
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton5, Me.RadioButton3, Me.RadioButton4})
        Me.Panel2.Location = New System.Drawing.Point(765, 475)
        Me.Panel2.Size = New System.Drawing.Size(220, 76)
        Me.Panel2.Name = "Panel2"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(3, 3)
        Me.RadioButton5.Name = "RadioButton5"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(3, 27)
        Me.RadioButton3.Name = "RadioButton3"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(3, 51)
        Me.RadioButton4.Name = "RadioButton4"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(765, 559)
        Me.Button10.Size = New System.Drawing.Size(220, 30)
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Name = "Button10"
        '
        'OpenFileDialog1
        '
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button10)
        Me.Name = "Form1"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents M1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M11ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M21ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M22ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M23ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M24ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M31ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M32ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M33ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
