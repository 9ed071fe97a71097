<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Me.txtTeeworldsPath = New System.Windows.Forms.TextBox()
        Me.cmdOpenPathDialog = New System.Windows.Forms.Button()
        Me.cmdPathOK = New System.Windows.Forms.Button()
        Me.cmdPathCancel = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select your Teewolrds folder."
        '
        'txtTeeworldsPath
        '
        Me.txtTeeworldsPath.Location = New System.Drawing.Point(12, 12)
        Me.txtTeeworldsPath.Name = "txtTeeworldsPath"
        Me.txtTeeworldsPath.Size = New System.Drawing.Size(239, 20)
        Me.txtTeeworldsPath.TabIndex = 1
        '
        'cmdOpenPathDialog
        '
        Me.cmdOpenPathDialog.Image = My.Resources.Resources.zoom
        Me.cmdOpenPathDialog.Location = New System.Drawing.Point(257, 10)
        Me.cmdOpenPathDialog.Name = "cmdOpenPathDialog"
        Me.cmdOpenPathDialog.Size = New System.Drawing.Size(23, 23)
        Me.cmdOpenPathDialog.TabIndex = 2
        Me.cmdOpenPathDialog.UseVisualStyleBackColor = True
        '
        'cmdPathOK
        '
        Me.cmdPathOK.Location = New System.Drawing.Point(205, 56)
        Me.cmdPathOK.Name = "cmdPathOK"
        Me.cmdPathOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdPathOK.TabIndex = 3
        Me.cmdPathOK.Text = "OK"
        Me.cmdPathOK.UseVisualStyleBackColor = True
        '
        'cmdPathCancel
        '
        Me.cmdPathCancel.Location = New System.Drawing.Point(124, 56)
        Me.cmdPathCancel.Name = "cmdPathCancel"
        Me.cmdPathCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdPathCancel.TabIndex = 4
        Me.cmdPathCancel.Text = "Cancel"
        Me.cmdPathCancel.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 91)
        Me.Controls.Add(Me.cmdPathCancel)
        Me.Controls.Add(Me.cmdPathOK)
        Me.Controls.Add(Me.cmdOpenPathDialog)
        Me.Controls.Add(Me.txtTeeworldsPath)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form5"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Teeworlds Folder Path"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTeeworldsPath As System.Windows.Forms.TextBox
    Friend WithEvents cmdOpenPathDialog As System.Windows.Forms.Button
    Friend WithEvents cmdPathOK As System.Windows.Forms.Button
    Friend WithEvents cmdPathCancel As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
