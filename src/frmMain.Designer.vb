<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnOpenFolder = New System.Windows.Forms.RadioButton
        Me.btnUrl = New System.Windows.Forms.RadioButton
        Me.btnOpenFile = New System.Windows.Forms.RadioButton
        Me.txtSolution = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.btnWebSearch = New System.Windows.Forms.RadioButton
        Me.btnWebSearchImages = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(399, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "The New Windows Run - Making Browsing more Easier!"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(353, 34)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Enter the resource you are looking for and then select " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "an option be" & _
            "low and click ""OK""."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnOpenFolder)
        Me.GroupBox1.Controls.Add(Me.btnUrl)
        Me.GroupBox1.Controls.Add(Me.btnWebSearch)
        Me.GroupBox1.Controls.Add(Me.btnWebSearchImages)
        Me.GroupBox1.Controls.Add(Me.btnOpenFile)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 138)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(387, 107)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select an Option"
        '
        'btnOpenFolder
        '
        Me.btnOpenFolder.AutoSize = True
        Me.btnOpenFolder.Location = New System.Drawing.Point(11, 51)
        Me.btnOpenFolder.Name = "btnOpenFolder"
        Me.btnOpenFolder.Size = New System.Drawing.Size(83, 17)
        Me.btnOpenFolder.TabIndex = 23
        Me.btnOpenFolder.Text = "Open Folder"
        Me.btnOpenFolder.UseVisualStyleBackColor = True
        '
        'btnUrl
        '
        Me.btnUrl.AutoSize = True
        Me.btnUrl.Location = New System.Drawing.Point(11, 74)
        Me.btnUrl.Name = "btnUrl"
        Me.btnUrl.Size = New System.Drawing.Size(122, 17)
        Me.btnUrl.TabIndex = 22
        Me.btnUrl.Text = "Go To Web Address"
        Me.btnUrl.UseVisualStyleBackColor = True
        '
        'btnOpenFile
        '
        Me.btnOpenFile.AutoSize = True
        Me.btnOpenFile.Checked = True
        Me.btnOpenFile.Location = New System.Drawing.Point(11, 28)
        Me.btnOpenFile.Name = "btnOpenFile"
        Me.btnOpenFile.Size = New System.Drawing.Size(73, 17)
        Me.btnOpenFile.TabIndex = 18
        Me.btnOpenFile.TabStop = True
        Me.btnOpenFile.Text = "Open  File"
        Me.btnOpenFile.UseVisualStyleBackColor = True
        '
        'txtSolution
        '
        Me.txtSolution.Location = New System.Drawing.Point(105, 102)
        Me.txtSolution.Name = "txtSolution"
        Me.txtSolution.Size = New System.Drawing.Size(260, 20)
        Me.txtSolution.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Resource Name:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(164, 251)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "&Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(245, 252)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "&Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(15, 252)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "&Settings"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(326, 252)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "&Browse..."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'btnWebSearch
        '
        Me.btnWebSearch.AutoSize = True
        Me.btnWebSearch.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "imagessearchmain", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnWebSearch.Location = New System.Drawing.Point(183, 28)
        Me.btnWebSearch.Name = "btnWebSearch"
        Me.btnWebSearch.Size = New System.Drawing.Size(150, 17)
        Me.btnWebSearch.TabIndex = 21
        Me.btnWebSearch.Text = My.MySettings.Default.imagessearchmain
        Me.btnWebSearch.UseVisualStyleBackColor = True
        '
        'btnWebSearchImages
        '
        Me.btnWebSearchImages.AutoSize = True
        Me.btnWebSearchImages.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "websearchmain", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.btnWebSearchImages.Location = New System.Drawing.Point(183, 51)
        Me.btnWebSearchImages.Name = "btnWebSearchImages"
        Me.btnWebSearchImages.Size = New System.Drawing.Size(198, 17)
        Me.btnWebSearchImages.TabIndex = 20
        Me.btnWebSearchImages.Text = My.MySettings.Default.websearchmain
        Me.btnWebSearchImages.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 288)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSolution)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "Advanced Windows Run"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSolution As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnOpenFolder As System.Windows.Forms.RadioButton
    Friend WithEvents btnUrl As System.Windows.Forms.RadioButton
    Friend WithEvents btnWebSearch As System.Windows.Forms.RadioButton
    Friend WithEvents btnWebSearchImages As System.Windows.Forms.RadioButton
    Friend WithEvents btnOpenFile As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button

End Class
