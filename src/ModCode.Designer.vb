<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModCode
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ModCode))
        Me.TXTBoxCurEffect = New System.Windows.Forms.TextBox()
        Me.TXTBoxCurCode = New System.Windows.Forms.TextBox()
        Me.TXTBoxCurCom = New System.Windows.Forms.TextBox()
        Me.TXTBoxUpdateComment = New System.Windows.Forms.TextBox()
        Me.TXTBoxUpdateEffect = New System.Windows.Forms.TextBox()
        Me.TXTBoxUpdateCode = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BtnExample = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TXTBoxCurEffect
        '
        Me.TXTBoxCurEffect.Location = New System.Drawing.Point(40, 255)
        Me.TXTBoxCurEffect.Name = "TXTBoxCurEffect"
        Me.TXTBoxCurEffect.ReadOnly = True
        Me.TXTBoxCurEffect.Size = New System.Drawing.Size(446, 26)
        Me.TXTBoxCurEffect.TabIndex = 5
        Me.TXTBoxCurEffect.TabStop = False
        '
        'TXTBoxCurCode
        '
        Me.TXTBoxCurCode.Location = New System.Drawing.Point(40, 336)
        Me.TXTBoxCurCode.Name = "TXTBoxCurCode"
        Me.TXTBoxCurCode.ReadOnly = True
        Me.TXTBoxCurCode.Size = New System.Drawing.Size(446, 26)
        Me.TXTBoxCurCode.TabIndex = 6
        Me.TXTBoxCurCode.TabStop = False
        '
        'TXTBoxCurCom
        '
        Me.TXTBoxCurCom.Location = New System.Drawing.Point(28, 233)
        Me.TXTBoxCurCom.Name = "TXTBoxCurCom"
        Me.TXTBoxCurCom.ReadOnly = True
        Me.TXTBoxCurCom.Size = New System.Drawing.Size(446, 26)
        Me.TXTBoxCurCom.TabIndex = 7
        Me.TXTBoxCurCom.TabStop = False
        '
        'TXTBoxUpdateComment
        '
        Me.TXTBoxUpdateComment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTBoxUpdateComment.Location = New System.Drawing.Point(34, 233)
        Me.TXTBoxUpdateComment.Name = "TXTBoxUpdateComment"
        Me.TXTBoxUpdateComment.Size = New System.Drawing.Size(576, 26)
        Me.TXTBoxUpdateComment.TabIndex = 2
        '
        'TXTBoxUpdateEffect
        '
        Me.TXTBoxUpdateEffect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTBoxUpdateEffect.Location = New System.Drawing.Point(34, 73)
        Me.TXTBoxUpdateEffect.Name = "TXTBoxUpdateEffect"
        Me.TXTBoxUpdateEffect.Size = New System.Drawing.Size(576, 26)
        Me.TXTBoxUpdateEffect.TabIndex = 0
        '
        'TXTBoxUpdateCode
        '
        Me.TXTBoxUpdateCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTBoxUpdateCode.Location = New System.Drawing.Point(34, 154)
        Me.TXTBoxUpdateCode.Name = "TXTBoxUpdateCode"
        Me.TXTBoxUpdateCode.Size = New System.Drawing.Size(576, 26)
        Me.TXTBoxUpdateCode.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft JhengHei Light", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(220, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(924, 61)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Project Unification Cheat Database Tool"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1449, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(275, 37)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Please Be Aware"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1427, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(342, 340)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TXTBoxCurCom)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 182)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(514, 304)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Current Values To Be Edited In Database:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(24, 195)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(181, 20)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Current Code Comment:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(25, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(224, 20)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Current Cheat Code (PNACH):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Current Cheat Effect:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.TXTBoxUpdateComment)
        Me.GroupBox2.Controls.Add(Me.TXTBoxUpdateEffect)
        Me.GroupBox2.Controls.Add(Me.TXTBoxUpdateCode)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(684, 182)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(646, 278)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Replace Current Values With:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(37, 195)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(159, 20)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "New Code Comment:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(37, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(202, 20)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "New Cheat Code (PNACH):"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(30, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(138, 20)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "New Cheat Effect:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Bradley Hand ITC", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(224, 95)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(278, 35)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Modify Selected Cheat"
        '
        'BtnExample
        '
        Me.BtnExample.Image = My.Resources.Resources.FAQ_icon1080
        Me.BtnExample.Location = New System.Drawing.Point(1408, 409)
        Me.BtnExample.Name = "BtnExample"
        Me.BtnExample.Size = New System.Drawing.Size(387, 108)
        Me.BtnExample.TabIndex = 4
        Me.BtnExample.Text = "Show Me An Example Of How The Above Code Should Be Written In The PNACH Field"
        Me.BtnExample.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnExample.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.binary_icon1
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(218, 152)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.edit_file_icon
        Me.Button1.Location = New System.Drawing.Point(803, 466)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(372, 49)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "   Save Edited Cheat To Database"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ModCode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(144.0!, 144.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1815, 527)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnExample)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TXTBoxCurCode)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TXTBoxCurEffect)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ModCode"
        Me.Text = "Edit A Cheat In the Project Unification Database"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TXTBoxCurEffect As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents TXTBoxCurCode As TextBox
    Friend WithEvents TXTBoxCurCom As TextBox
    Friend WithEvents TXTBoxUpdateComment As TextBox
    Friend WithEvents TXTBoxUpdateEffect As TextBox
    Friend WithEvents TXTBoxUpdateCode As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents BtnExample As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label10 As Label
End Class
