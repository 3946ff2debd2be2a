<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddHotword
  Inherits System.Windows.Forms.Form

  'Form reemplaza a Dispose para limpiar la lista de componentes.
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

  'Requerido por el Diseñador de Windows Forms
  Private components As System.ComponentModel.IContainer

  'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
  'Se puede modificar usando el Diseñador de Windows Forms.  
  'No lo modifique con el editor de código.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.tabAdd = New System.Windows.Forms.TabControl()
    Me.tabFile = New System.Windows.Forms.TabPage()
    Me.cmdBrowseFile = New System.Windows.Forms.Button()
    Me.txtFile = New System.Windows.Forms.TextBox()
    Me.lblFile = New System.Windows.Forms.Label()
    Me.txtFileHotword = New System.Windows.Forms.TextBox()
    Me.lblFileHotword = New System.Windows.Forms.Label()
    Me.bntCancel = New System.Windows.Forms.Button()
    Me.btnAddFile = New System.Windows.Forms.Button()
    Me.tabFolder = New System.Windows.Forms.TabPage()
    Me.cmdBrowseFolder = New System.Windows.Forms.Button()
    Me.txtFolder = New System.Windows.Forms.TextBox()
    Me.lblFolder = New System.Windows.Forms.Label()
    Me.txtFolderHotword = New System.Windows.Forms.TextBox()
    Me.lblFolderHotword = New System.Windows.Forms.Label()
    Me.cmdCancelFolder = New System.Windows.Forms.Button()
    Me.cmdAddFolder = New System.Windows.Forms.Button()
    Me.tabURL = New System.Windows.Forms.TabPage()
    Me.txtURL = New System.Windows.Forms.TextBox()
    Me.lblURL = New System.Windows.Forms.Label()
    Me.txtURLHotword = New System.Windows.Forms.TextBox()
    Me.lblURLHotword = New System.Windows.Forms.Label()
    Me.cmdCancelURL = New System.Windows.Forms.Button()
    Me.cmdAddURL = New System.Windows.Forms.Button()
    Me.dlgFile = New System.Windows.Forms.OpenFileDialog()
    Me.dlgFolder = New System.Windows.Forms.FolderBrowserDialog()
    Me.tabAdd.SuspendLayout()
    Me.tabFile.SuspendLayout()
    Me.tabFolder.SuspendLayout()
    Me.tabURL.SuspendLayout()
    Me.SuspendLayout()
    '
    'tabAdd
    '
    Me.tabAdd.Controls.Add(Me.tabFile)
    Me.tabAdd.Controls.Add(Me.tabFolder)
    Me.tabAdd.Controls.Add(Me.tabURL)
    Me.tabAdd.Location = New System.Drawing.Point(4, 4)
    Me.tabAdd.Multiline = True
    Me.tabAdd.Name = "tabAdd"
    Me.tabAdd.SelectedIndex = 0
    Me.tabAdd.Size = New System.Drawing.Size(390, 143)
    Me.tabAdd.TabIndex = 0
    '
    'tabFile
    '
    Me.tabFile.Controls.Add(Me.cmdBrowseFile)
    Me.tabFile.Controls.Add(Me.txtFile)
    Me.tabFile.Controls.Add(Me.lblFile)
    Me.tabFile.Controls.Add(Me.txtFileHotword)
    Me.tabFile.Controls.Add(Me.lblFileHotword)
    Me.tabFile.Controls.Add(Me.bntCancel)
    Me.tabFile.Controls.Add(Me.btnAddFile)
    Me.tabFile.Location = New System.Drawing.Point(4, 22)
    Me.tabFile.Name = "tabFile"
    Me.tabFile.Padding = New System.Windows.Forms.Padding(3)
    Me.tabFile.Size = New System.Drawing.Size(382, 125)
    Me.tabFile.TabIndex = 0
    Me.tabFile.Text = "File"
    Me.tabFile.UseVisualStyleBackColor = True
    '
    'cmdBrowseFile
    '
    Me.cmdBrowseFile.Location = New System.Drawing.Point(292, 43)
    Me.cmdBrowseFile.Name = "cmdBrowseFile"
    Me.cmdBrowseFile.Size = New System.Drawing.Size(75, 23)
    Me.cmdBrowseFile.TabIndex = 6
    Me.cmdBrowseFile.Text = "Browse..."
    Me.cmdBrowseFile.UseVisualStyleBackColor = True
    '
    'txtFile
    '
    Me.txtFile.Location = New System.Drawing.Point(51, 46)
    Me.txtFile.Name = "txtFile"
    Me.txtFile.ReadOnly = True
    Me.txtFile.Size = New System.Drawing.Size(235, 20)
    Me.txtFile.TabIndex = 5
    '
    'lblFile
    '
    Me.lblFile.AutoSize = True
    Me.lblFile.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
    Me.lblFile.Location = New System.Drawing.Point(9, 47)
    Me.lblFile.Name = "lblFile"
    Me.lblFile.Size = New System.Drawing.Size(36, 16)
    Me.lblFile.TabIndex = 4
    Me.lblFile.Text = "File:"
    '
    'txtFileHotword
    '
    Me.txtFileHotword.Location = New System.Drawing.Point(80, 13)
    Me.txtFileHotword.Name = "txtFileHotword"
    Me.txtFileHotword.Size = New System.Drawing.Size(170, 20)
    Me.txtFileHotword.TabIndex = 3
    '
    'lblFileHotword
    '
    Me.lblFileHotword.AutoSize = True
    Me.lblFileHotword.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
    Me.lblFileHotword.Location = New System.Drawing.Point(9, 13)
    Me.lblFileHotword.Name = "lblFileHotword"
    Me.lblFileHotword.Size = New System.Drawing.Size(65, 16)
    Me.lblFileHotword.TabIndex = 2
    Me.lblFileHotword.Text = "Hotword:"
    '
    'bntCancel
    '
    Me.bntCancel.Location = New System.Drawing.Point(198, 83)
    Me.bntCancel.Name = "bntCancel"
    Me.bntCancel.Size = New System.Drawing.Size(75, 23)
    Me.bntCancel.TabIndex = 1
    Me.bntCancel.Text = "Cancel"
    Me.bntCancel.UseVisualStyleBackColor = True
    '
    'btnAddFile
    '
    Me.btnAddFile.Location = New System.Drawing.Point(100, 83)
    Me.btnAddFile.Name = "btnAddFile"
    Me.btnAddFile.Size = New System.Drawing.Size(75, 23)
    Me.btnAddFile.TabIndex = 0
    Me.btnAddFile.Text = "Add"
    Me.btnAddFile.UseVisualStyleBackColor = True
    '
    'tabFolder
    '
    Me.tabFolder.Controls.Add(Me.cmdBrowseFolder)
    Me.tabFolder.Controls.Add(Me.txtFolder)
    Me.tabFolder.Controls.Add(Me.lblFolder)
    Me.tabFolder.Controls.Add(Me.txtFolderHotword)
    Me.tabFolder.Controls.Add(Me.lblFolderHotword)
    Me.tabFolder.Controls.Add(Me.cmdCancelFolder)
    Me.tabFolder.Controls.Add(Me.cmdAddFolder)
    Me.tabFolder.Location = New System.Drawing.Point(4, 22)
    Me.tabFolder.Name = "tabFolder"
    Me.tabFolder.Padding = New System.Windows.Forms.Padding(3)
    Me.tabFolder.Size = New System.Drawing.Size(382, 125)
    Me.tabFolder.TabIndex = 1
    Me.tabFolder.Text = "Folder"
    Me.tabFolder.UseVisualStyleBackColor = True
    '
    'cmdBrowseFolder
    '
    Me.cmdBrowseFolder.Location = New System.Drawing.Point(292, 43)
    Me.cmdBrowseFolder.Name = "cmdBrowseFolder"
    Me.cmdBrowseFolder.Size = New System.Drawing.Size(75, 23)
    Me.cmdBrowseFolder.TabIndex = 13
    Me.cmdBrowseFolder.Text = "Browse..."
    Me.cmdBrowseFolder.UseVisualStyleBackColor = True
    '
    'txtFolder
    '
    Me.txtFolder.Location = New System.Drawing.Point(68, 46)
    Me.txtFolder.Name = "txtFolder"
    Me.txtFolder.ReadOnly = True
    Me.txtFolder.Size = New System.Drawing.Size(218, 20)
    Me.txtFolder.TabIndex = 12
    '
    'lblFolder
    '
    Me.lblFolder.AutoSize = True
    Me.lblFolder.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
    Me.lblFolder.Location = New System.Drawing.Point(9, 47)
    Me.lblFolder.Name = "lblFolder"
    Me.lblFolder.Size = New System.Drawing.Size(53, 16)
    Me.lblFolder.TabIndex = 11
    Me.lblFolder.Text = "Folder:"
    '
    'txtFolderHotword
    '
    Me.txtFolderHotword.Location = New System.Drawing.Point(80, 13)
    Me.txtFolderHotword.Name = "txtFolderHotword"
    Me.txtFolderHotword.Size = New System.Drawing.Size(170, 20)
    Me.txtFolderHotword.TabIndex = 10
    '
    'lblFolderHotword
    '
    Me.lblFolderHotword.AutoSize = True
    Me.lblFolderHotword.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
    Me.lblFolderHotword.Location = New System.Drawing.Point(9, 13)
    Me.lblFolderHotword.Name = "lblFolderHotword"
    Me.lblFolderHotword.Size = New System.Drawing.Size(65, 16)
    Me.lblFolderHotword.TabIndex = 9
    Me.lblFolderHotword.Text = "Hotword:"
    '
    'cmdCancelFolder
    '
    Me.cmdCancelFolder.Location = New System.Drawing.Point(198, 83)
    Me.cmdCancelFolder.Name = "cmdCancelFolder"
    Me.cmdCancelFolder.Size = New System.Drawing.Size(75, 23)
    Me.cmdCancelFolder.TabIndex = 8
    Me.cmdCancelFolder.Text = "Cancel"
    Me.cmdCancelFolder.UseVisualStyleBackColor = True
    '
    'cmdAddFolder
    '
    Me.cmdAddFolder.Location = New System.Drawing.Point(100, 83)
    Me.cmdAddFolder.Name = "cmdAddFolder"
    Me.cmdAddFolder.Size = New System.Drawing.Size(75, 23)
    Me.cmdAddFolder.TabIndex = 7
    Me.cmdAddFolder.Text = "Add"
    Me.cmdAddFolder.UseVisualStyleBackColor = True
    '
    'tabURL
    '
    Me.tabURL.Controls.Add(Me.txtURL)
    Me.tabURL.Controls.Add(Me.lblURL)
    Me.tabURL.Controls.Add(Me.txtURLHotword)
    Me.tabURL.Controls.Add(Me.lblURLHotword)
    Me.tabURL.Controls.Add(Me.cmdCancelURL)
    Me.tabURL.Controls.Add(Me.cmdAddURL)
    Me.tabURL.Location = New System.Drawing.Point(4, 22)
    Me.tabURL.Name = "tabURL"
    Me.tabURL.Padding = New System.Windows.Forms.Padding(3)
    Me.tabURL.Size = New System.Drawing.Size(382, 117)
    Me.tabURL.TabIndex = 2
    Me.tabURL.Text = "URL"
    Me.tabURL.UseVisualStyleBackColor = True
    '
    'txtURL
    '
    Me.txtURL.Location = New System.Drawing.Point(53, 47)
    Me.txtURL.Name = "txtURL"
    Me.txtURL.Size = New System.Drawing.Size(323, 20)
    Me.txtURL.TabIndex = 19
    '
    'lblURL
    '
    Me.lblURL.AutoSize = True
    Me.lblURL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
    Me.lblURL.Location = New System.Drawing.Point(9, 47)
    Me.lblURL.Name = "lblURL"
    Me.lblURL.Size = New System.Drawing.Size(38, 16)
    Me.lblURL.TabIndex = 18
    Me.lblURL.Text = "URL:"
    '
    'txtURLHotword
    '
    Me.txtURLHotword.Location = New System.Drawing.Point(80, 13)
    Me.txtURLHotword.Name = "txtURLHotword"
    Me.txtURLHotword.Size = New System.Drawing.Size(170, 20)
    Me.txtURLHotword.TabIndex = 17
    '
    'lblURLHotword
    '
    Me.lblURLHotword.AutoSize = True
    Me.lblURLHotword.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
    Me.lblURLHotword.Location = New System.Drawing.Point(9, 13)
    Me.lblURLHotword.Name = "lblURLHotword"
    Me.lblURLHotword.Size = New System.Drawing.Size(65, 16)
    Me.lblURLHotword.TabIndex = 16
    Me.lblURLHotword.Text = "Hotword:"
    '
    'cmdCancelURL
    '
    Me.cmdCancelURL.Location = New System.Drawing.Point(198, 83)
    Me.cmdCancelURL.Name = "cmdCancelURL"
    Me.cmdCancelURL.Size = New System.Drawing.Size(75, 23)
    Me.cmdCancelURL.TabIndex = 15
    Me.cmdCancelURL.Text = "Cancel"
    Me.cmdCancelURL.UseVisualStyleBackColor = True
    '
    'cmdAddURL
    '
    Me.cmdAddURL.Location = New System.Drawing.Point(100, 83)
    Me.cmdAddURL.Name = "cmdAddURL"
    Me.cmdAddURL.Size = New System.Drawing.Size(75, 23)
    Me.cmdAddURL.TabIndex = 14
    Me.cmdAddURL.Text = "Add"
    Me.cmdAddURL.UseVisualStyleBackColor = True
    '
    'dlgFile
    '
    '
    'frmAddHotword
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(397, 153)
    Me.Controls.Add(Me.tabAdd)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmAddHotword"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Add New Hotword"
    Me.tabAdd.ResumeLayout(False)
    Me.tabFile.ResumeLayout(False)
    Me.tabFile.PerformLayout()
    Me.tabFolder.ResumeLayout(False)
    Me.tabFolder.PerformLayout()
    Me.tabURL.ResumeLayout(False)
    Me.tabURL.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents tabAdd As System.Windows.Forms.TabControl
  Friend WithEvents tabFile As System.Windows.Forms.TabPage
  Friend WithEvents tabFolder As System.Windows.Forms.TabPage
  Friend WithEvents tabURL As System.Windows.Forms.TabPage
  Friend WithEvents bntCancel As System.Windows.Forms.Button
  Friend WithEvents btnAddFile As System.Windows.Forms.Button
  Friend WithEvents cmdBrowseFile As System.Windows.Forms.Button
  Friend WithEvents txtFile As System.Windows.Forms.TextBox
  Friend WithEvents lblFile As System.Windows.Forms.Label
  Friend WithEvents txtFileHotword As System.Windows.Forms.TextBox
  Friend WithEvents lblFileHotword As System.Windows.Forms.Label
  Friend WithEvents dlgFile As System.Windows.Forms.OpenFileDialog
  Friend WithEvents cmdBrowseFolder As System.Windows.Forms.Button
  Friend WithEvents txtFolder As System.Windows.Forms.TextBox
  Friend WithEvents lblFolder As System.Windows.Forms.Label
  Friend WithEvents txtFolderHotword As System.Windows.Forms.TextBox
  Friend WithEvents lblFolderHotword As System.Windows.Forms.Label
  Friend WithEvents cmdCancelFolder As System.Windows.Forms.Button
  Friend WithEvents cmdAddFolder As System.Windows.Forms.Button
  Friend WithEvents dlgFolder As System.Windows.Forms.FolderBrowserDialog
  Friend WithEvents txtURL As System.Windows.Forms.TextBox
  Friend WithEvents lblURL As System.Windows.Forms.Label
  Friend WithEvents txtURLHotword As System.Windows.Forms.TextBox
  Friend WithEvents lblURLHotword As System.Windows.Forms.Label
  Friend WithEvents cmdCancelURL As System.Windows.Forms.Button
  Friend WithEvents cmdAddURL As System.Windows.Forms.Button
End Class
