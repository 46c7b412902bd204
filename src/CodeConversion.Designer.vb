<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CodeConversion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CodeConversion))
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.BTNClearTXT2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ComboImportGameList = New System.Windows.Forms.ComboBox()
        Me.TXTGameName = New System.Windows.Forms.TextBox()
        Me.TXTGameCRC = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadioMergeCodes = New System.Windows.Forms.RadioButton()
        Me.RadioNewGameCodes = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BtnBeginImport = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.BtnConvertOnly = New System.Windows.Forms.Button()
        Me.BTNOpnPNACH = New System.Windows.Forms.Button()
        Me.BTNClearTXT1 = New System.Windows.Forms.Button()
        Me.BtnSavAccsImport = New System.Windows.Forms.Button()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(23, 979)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(1100, 360)
        Me.TextBox3.TabIndex = 15
        Me.TextBox3.Text = resources.GetString("TextBox3.Text")
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(1112, 184)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(971, 638)
        Me.TextBox2.TabIndex = 13
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(42, 184)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(971, 638)
        Me.TextBox1.TabIndex = 12
        '
        'BTNClearTXT2
        '
        Me.BTNClearTXT2.Image = My.Resources.Resources.Actions_edit_clear_icon
        Me.BTNClearTXT2.Location = New System.Drawing.Point(1986, 105)
        Me.BTNClearTXT2.Name = "BTNClearTXT2"
        Me.BTNClearTXT2.Size = New System.Drawing.Size(97, 36)
        Me.BTNClearTXT2.TabIndex = 18
        Me.BTNClearTXT2.Text = "Clear"
        Me.BTNClearTXT2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BTNClearTXT2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(23, 147)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1007, 701)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PNACH File Text To Be Imported:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(1095, 147)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1007, 701)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "MS Access Delimited Import File Text:"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 925)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(915, 40)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "PNACH FILES MUST BE ENTERED IN THE FOLLOWING EXAMPLE FORMAT.  THIS WILL GET THEM I" &
    "NTO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THE PROPER FORMAT TO" &
    " BE IMPORTED INTO THE PROJECT UNIFICATION CODE DATABASE:"
        '
        'ComboImportGameList
        '
        Me.ComboImportGameList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboImportGameList.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboImportGameList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboImportGameList.FormattingEnabled = True
        Me.ComboImportGameList.Location = New System.Drawing.Point(232, 127)
        Me.ComboImportGameList.Name = "ComboImportGameList"
        Me.ComboImportGameList.Size = New System.Drawing.Size(688, 28)
        Me.ComboImportGameList.TabIndex = 25
        '
        'TXTGameName
        '
        Me.TXTGameName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTGameName.Location = New System.Drawing.Point(232, 183)
        Me.TXTGameName.Name = "TXTGameName"
        Me.TXTGameName.Size = New System.Drawing.Size(688, 26)
        Me.TXTGameName.TabIndex = 26
        '
        'TXTGameCRC
        '
        Me.TXTGameCRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTGameCRC.Location = New System.Drawing.Point(232, 235)
        Me.TXTGameCRC.Name = "TXTGameCRC"
        Me.TXTGameCRC.Size = New System.Drawing.Size(688, 26)
        Me.TXTGameCRC.TabIndex = 27
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(91, 186)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 20)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "New Game Name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(99, 238)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 20)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "New Game CRC:"
        '
        'RadioMergeCodes
        '
        Me.RadioMergeCodes.AutoSize = True
        Me.RadioMergeCodes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioMergeCodes.Location = New System.Drawing.Point(232, 81)
        Me.RadioMergeCodes.Name = "RadioMergeCodes"
        Me.RadioMergeCodes.Size = New System.Drawing.Size(584, 24)
        Me.RadioMergeCodes.TabIndex = 30
        Me.RadioMergeCodes.Text = "Import PNACH File && Add Codes To An Existing Game In The Code Database"
        Me.RadioMergeCodes.UseVisualStyleBackColor = True
        '
        'RadioNewGameCodes
        '
        Me.RadioNewGameCodes.AutoSize = True
        Me.RadioNewGameCodes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioNewGameCodes.Location = New System.Drawing.Point(232, 41)
        Me.RadioNewGameCodes.Name = "RadioNewGameCodes"
        Me.RadioNewGameCodes.Size = New System.Drawing.Size(498, 24)
        Me.RadioNewGameCodes.TabIndex = 31
        Me.RadioNewGameCodes.Text = "Import PNACH File && Create A New Game In The Code Database"
        Me.RadioNewGameCodes.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(67, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(162, 20)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Existing Game Name:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Bradley Hand ITC", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(158, 82)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(371, 35)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Import && Convert PNACH Files"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft JhengHei Light", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(154, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(924, 61)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Project Unification Cheat Database Tool"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.BtnBeginImport)
        Me.GroupBox3.Controls.Add(Me.ComboImportGameList)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.TXTGameName)
        Me.GroupBox3.Controls.Add(Me.RadioNewGameCodes)
        Me.GroupBox3.Controls.Add(Me.TXTGameCRC)
        Me.GroupBox3.Controls.Add(Me.RadioMergeCodes)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(1145, 973)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(938, 366)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Import PNACH File to the Project Unification Database:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.data_info_icon
        Me.PictureBox1.Location = New System.Drawing.Point(140, 41)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(77, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 33
        Me.PictureBox1.TabStop = False
        '
        'BtnBeginImport
        '
        Me.BtnBeginImport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBeginImport.Image = My.Resources.Resources.data_download_icon32
        Me.BtnBeginImport.Location = New System.Drawing.Point(232, 281)
        Me.BtnBeginImport.Name = "BtnBeginImport"
        Me.BtnBeginImport.Size = New System.Drawing.Size(688, 63)
        Me.BtnBeginImport.TabIndex = 24
        Me.BtnBeginImport.Text = "     Import PNACH File Directly Into The Project Unification Code Database"
        Me.BtnBeginImport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnBeginImport.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.binary_icon1
        Me.PictureBox2.Location = New System.Drawing.Point(12, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(151, 120)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 36
        Me.PictureBox2.TabStop = False
        '
        'BtnConvertOnly
        '
        Me.BtnConvertOnly.Image = My.Resources.Resources.process_info_icon
        Me.BtnConvertOnly.Location = New System.Drawing.Point(1670, 883)
        Me.BtnConvertOnly.Name = "BtnConvertOnly"
        Me.BtnConvertOnly.Size = New System.Drawing.Size(413, 68)
        Me.BtnConvertOnly.TabIndex = 14
        Me.BtnConvertOnly.Text = "Convert PNACH To A Delimited MS Access Import Text File Only"
        Me.BtnConvertOnly.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnConvertOnly.UseVisualStyleBackColor = True
        Me.BtnConvertOnly.Visible = False
        '
        'BTNOpnPNACH
        '
        Me.BTNOpnPNACH.AutoSize = True
        Me.BTNOpnPNACH.Image = My.Resources.Resources.open_file_icon
        Me.BTNOpnPNACH.Location = New System.Drawing.Point(42, 854)
        Me.BTNOpnPNACH.Name = "BTNOpnPNACH"
        Me.BTNOpnPNACH.Size = New System.Drawing.Size(229, 60)
        Me.BTNOpnPNACH.TabIndex = 21
        Me.BTNOpnPNACH.Text = "    Open PNACH File"
        Me.BTNOpnPNACH.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BTNOpnPNACH.UseVisualStyleBackColor = True
        '
        'BTNClearTXT1
        '
        Me.BTNClearTXT1.Image = My.Resources.Resources.Actions_edit_clear_icon
        Me.BTNClearTXT1.Location = New System.Drawing.Point(916, 105)
        Me.BTNClearTXT1.Name = "BTNClearTXT1"
        Me.BTNClearTXT1.Size = New System.Drawing.Size(97, 36)
        Me.BTNClearTXT1.TabIndex = 17
        Me.BTNClearTXT1.Text = "Clear"
        Me.BTNClearTXT1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BTNClearTXT1.UseVisualStyleBackColor = True
        '
        'BtnSavAccsImport
        '
        Me.BtnSavAccsImport.Image = My.Resources.Resources.Document_save_icon
        Me.BtnSavAccsImport.Location = New System.Drawing.Point(1112, 854)
        Me.BtnSavAccsImport.Name = "BtnSavAccsImport"
        Me.BtnSavAccsImport.Size = New System.Drawing.Size(231, 60)
        Me.BtnSavAccsImport.TabIndex = 22
        Me.BtnSavAccsImport.Text = "Save MS Access Import File"
        Me.BtnSavAccsImport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnSavAccsImport.UseVisualStyleBackColor = True
        Me.BtnSavAccsImport.Visible = False
        '
        'CodeConversion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(144.0!, 144.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(2112, 1370)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.BtnConvertOnly)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.BTNOpnPNACH)
        Me.Controls.Add(Me.BTNClearTXT2)
        Me.Controls.Add(Me.BTNClearTXT1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnSavAccsImport)
        Me.Controls.Add(Me.GroupBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "CodeConversion"
        Me.Text = "Convert & Import PNACH Files to the Project Unification Code Database"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents BtnConvertOnly As Button
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents BTNOpnPNACH As Button
    Friend WithEvents BTNClearTXT2 As Button
    Friend WithEvents BTNClearTXT1 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Label1 As Label
    Friend WithEvents BtnSavAccsImport As Button
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents BtnBeginImport As Button
    Friend WithEvents ComboImportGameList As ComboBox
    Friend WithEvents TXTGameName As TextBox
    Friend WithEvents TXTGameCRC As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents RadioMergeCodes As RadioButton
    Friend WithEvents RadioNewGameCodes As RadioButton
    Friend WithEvents Label4 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
End Class
