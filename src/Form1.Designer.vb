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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GameList = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.TXTBoxCRCOverride = New System.Windows.Forms.TextBox()
        Me.BtnCreateProfile = New System.Windows.Forms.Button()
        Me.BtnEditCheat = New System.Windows.Forms.Button()
        Me.BtnImport = New System.Windows.Forms.Button()
        Me.BtnReadme = New System.Windows.Forms.Button()
        Me.BtnFAQ = New System.Windows.Forms.Button()
        Me.BtnContribute = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Games In The Cheat Database:"
        '
        'GameList
        '
        Me.GameList.FormattingEnabled = True
        Me.GameList.IntegralHeight = False
        Me.GameList.Location = New System.Drawing.Point(20, 55)
        Me.GameList.Name = "GameList"
        Me.GameList.Size = New System.Drawing.Size(560, 750)
        Me.GameList.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(620, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(600, 30)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Cheats Of The Selected Game (Check The Ones For The Profile):"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.IntegralHeight = False
        Me.CheckedListBox1.Location = New System.Drawing.Point(620, 55)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(860, 700)
        Me.CheckedListBox1.TabIndex = 3
        '
        'TXTBoxCRCOverride
        '
        Me.TXTBoxCRCOverride.Location = New System.Drawing.Point(620, 775)
        Me.TXTBoxCRCOverride.Name = "TXTBoxCRCOverride"
        Me.TXTBoxCRCOverride.ReadOnly = True
        Me.TXTBoxCRCOverride.Size = New System.Drawing.Size(860, 26)
        Me.TXTBoxCRCOverride.TabIndex = 4
        Me.TXTBoxCRCOverride.TabStop = False
        '
        'BtnCreateProfile
        '
        Me.BtnCreateProfile.Location = New System.Drawing.Point(620, 830)
        Me.BtnCreateProfile.Name = "BtnCreateProfile"
        Me.BtnCreateProfile.Size = New System.Drawing.Size(420, 60)
        Me.BtnCreateProfile.TabIndex = 5
        Me.BtnCreateProfile.Text = "Create Cheat Profile (.pnach)"
        Me.BtnCreateProfile.UseVisualStyleBackColor = True
        '
        'BtnEditCheat
        '
        Me.BtnEditCheat.Location = New System.Drawing.Point(1060, 830)
        Me.BtnEditCheat.Name = "BtnEditCheat"
        Me.BtnEditCheat.Size = New System.Drawing.Size(420, 60)
        Me.BtnEditCheat.TabIndex = 6
        Me.BtnEditCheat.Text = "Edit Selected Cheat"
        Me.BtnEditCheat.UseVisualStyleBackColor = True
        '
        'BtnImport
        '
        Me.BtnImport.Location = New System.Drawing.Point(20, 830)
        Me.BtnImport.Name = "BtnImport"
        Me.BtnImport.Size = New System.Drawing.Size(560, 60)
        Me.BtnImport.TabIndex = 7
        Me.BtnImport.Text = "Import && Convert PNACH Files"
        Me.BtnImport.UseVisualStyleBackColor = True
        '
        'BtnReadme
        '
        Me.BtnReadme.Location = New System.Drawing.Point(20, 910)
        Me.BtnReadme.Name = "BtnReadme"
        Me.BtnReadme.Size = New System.Drawing.Size(180, 60)
        Me.BtnReadme.TabIndex = 8
        Me.BtnReadme.Text = "Readme"
        Me.BtnReadme.UseVisualStyleBackColor = True
        '
        'BtnFAQ
        '
        Me.BtnFAQ.Location = New System.Drawing.Point(210, 910)
        Me.BtnFAQ.Name = "BtnFAQ"
        Me.BtnFAQ.Size = New System.Drawing.Size(180, 60)
        Me.BtnFAQ.TabIndex = 9
        Me.BtnFAQ.Text = "FAQ"
        Me.BtnFAQ.UseVisualStyleBackColor = True
        '
        'BtnContribute
        '
        Me.BtnContribute.Location = New System.Drawing.Point(400, 910)
        Me.BtnContribute.Name = "BtnContribute"
        Me.BtnContribute.Size = New System.Drawing.Size(180, 60)
        Me.BtnContribute.TabIndex = 10
        Me.BtnContribute.Text = "Contribute"
        Me.BtnContribute.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(144.0!, 144.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1500, 990)
        Me.Controls.Add(Me.BtnContribute)
        Me.Controls.Add(Me.BtnFAQ)
        Me.Controls.Add(Me.BtnReadme)
        Me.Controls.Add(Me.BtnImport)
        Me.Controls.Add(Me.BtnEditCheat)
        Me.Controls.Add(Me.BtnCreateProfile)
        Me.Controls.Add(Me.TXTBoxCRCOverride)
        Me.Controls.Add(Me.CheckedListBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GameList)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Project Unification Cheat Database Tool"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents GameList As ListBox
    Friend WithEvents Label2 As Label
    Friend WithEvents CheckedListBox1 As CheckedListBox
    Friend WithEvents TXTBoxCRCOverride As TextBox
    Friend WithEvents BtnCreateProfile As Button
    Friend WithEvents BtnEditCheat As Button
    Friend WithEvents BtnImport As Button
    Friend WithEvents BtnReadme As Button
    Friend WithEvents BtnFAQ As Button
    Friend WithEvents BtnContribute As Button
End Class
