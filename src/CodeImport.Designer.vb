<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CodeImport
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
        Me.BtnSelectPNACH = New System.Windows.Forms.Button()
        Me.TxtBoxPnach = New System.Windows.Forms.TextBox()
        Me.BtnBeginImport = New System.Windows.Forms.Button()
        Me.ComboImportGameList = New System.Windows.Forms.ComboBox()
        Me.TXTGameCRC = New System.Windows.Forms.TextBox()
        Me.TXTGameName = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'BtnSelectPNACH
        '
        Me.BtnSelectPNACH.Location = New System.Drawing.Point(47, 881)
        Me.BtnSelectPNACH.Name = "BtnSelectPNACH"
        Me.BtnSelectPNACH.Size = New System.Drawing.Size(369, 171)
        Me.BtnSelectPNACH.TabIndex = 0
        Me.BtnSelectPNACH.Text = "Select PNACH File"
        Me.BtnSelectPNACH.UseVisualStyleBackColor = True
        '
        'TxtBoxPnach
        '
        Me.TxtBoxPnach.Location = New System.Drawing.Point(57, 51)
        Me.TxtBoxPnach.Multiline = True
        Me.TxtBoxPnach.Name = "TxtBoxPnach"
        Me.TxtBoxPnach.ReadOnly = True
        Me.TxtBoxPnach.Size = New System.Drawing.Size(1573, 737)
        Me.TxtBoxPnach.TabIndex = 1
        '
        'BtnBeginImport
        '
        Me.BtnBeginImport.Location = New System.Drawing.Point(1078, 1067)
        Me.BtnBeginImport.Name = "BtnBeginImport"
        Me.BtnBeginImport.Size = New System.Drawing.Size(552, 99)
        Me.BtnBeginImport.TabIndex = 2
        Me.BtnBeginImport.Text = "Begin Import Process"
        Me.BtnBeginImport.UseVisualStyleBackColor = True
        '
        'ComboImportGameList
        '
        Me.ComboImportGameList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboImportGameList.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboImportGameList.FormattingEnabled = True
        Me.ComboImportGameList.Location = New System.Drawing.Point(549, 866)
        Me.ComboImportGameList.Name = "ComboImportGameList"
        Me.ComboImportGameList.Size = New System.Drawing.Size(679, 28)
        Me.ComboImportGameList.TabIndex = 3
        '
        'TXTGameCRC
        '
        Me.TXTGameCRC.Location = New System.Drawing.Point(549, 990)
        Me.TXTGameCRC.Name = "TXTGameCRC"
        Me.TXTGameCRC.Size = New System.Drawing.Size(948, 26)
        Me.TXTGameCRC.TabIndex = 4
        '
        'TXTGameName
        '
        Me.TXTGameName.Location = New System.Drawing.Point(581, 927)
        Me.TXTGameName.Name = "TXTGameName"
        Me.TXTGameName.Size = New System.Drawing.Size(703, 26)
        Me.TXTGameName.TabIndex = 5
        '
        'CodeImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1693, 1234)
        Me.Controls.Add(Me.TXTGameName)
        Me.Controls.Add(Me.TXTGameCRC)
        Me.Controls.Add(Me.ComboImportGameList)
        Me.Controls.Add(Me.BtnBeginImport)
        Me.Controls.Add(Me.TxtBoxPnach)
        Me.Controls.Add(Me.BtnSelectPNACH)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "CodeImport"
        Me.Text = "CodeImport"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnSelectPNACH As Button
    Friend WithEvents TxtBoxPnach As TextBox
    Friend WithEvents BtnBeginImport As Button
    Friend WithEvents ComboImportGameList As ComboBox
    Friend WithEvents TXTGameCRC As TextBox
    Friend WithEvents TXTGameName As TextBox
End Class
