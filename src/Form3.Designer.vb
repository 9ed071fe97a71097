<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.listMyMaps = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.listOtherMaps = New System.Windows.Forms.ListBox
        Me.txtRename = New System.Windows.Forms.TextBox
        Me.cmdAcceptRename = New System.Windows.Forms.Button
        Me.cmdMapDelete = New System.Windows.Forms.Button
        Me.cmdCopyToMyMaps = New System.Windows.Forms.Button
        Me.cmdMapRename = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdMapManagerOK = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'listMyMaps
        '
        Me.listMyMaps.FormattingEnabled = True
        Me.listMyMaps.Location = New System.Drawing.Point(6, 19)
        Me.listMyMaps.Name = "listMyMaps"
        Me.listMyMaps.Size = New System.Drawing.Size(120, 186)
        Me.listMyMaps.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.listMyMaps)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(132, 213)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "My Maps"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.listOtherMaps)
        Me.GroupBox2.Location = New System.Drawing.Point(191, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(132, 213)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Other Maps"
        '
        'listOtherMaps
        '
        Me.listOtherMaps.FormattingEnabled = True
        Me.listOtherMaps.Location = New System.Drawing.Point(6, 19)
        Me.listOtherMaps.Name = "listOtherMaps"
        Me.listOtherMaps.Size = New System.Drawing.Size(120, 186)
        Me.listOtherMaps.TabIndex = 0
        '
        'txtRename
        '
        Me.txtRename.Location = New System.Drawing.Point(92, 240)
        Me.txtRename.Name = "txtRename"
        Me.txtRename.Size = New System.Drawing.Size(94, 20)
        Me.txtRename.TabIndex = 7
        Me.txtRename.Visible = False
        '
        'cmdAcceptRename
        '
        Me.cmdAcceptRename.Image = My.Resources.Resources.check
        Me.cmdAcceptRename.Location = New System.Drawing.Point(184, 238)
        Me.cmdAcceptRename.Name = "cmdAcceptRename"
        Me.cmdAcceptRename.Size = New System.Drawing.Size(23, 23)
        Me.cmdAcceptRename.TabIndex = 8
        Me.cmdAcceptRename.UseVisualStyleBackColor = True
        Me.cmdAcceptRename.Visible = False
        '
        'cmdMapDelete
        '
        Me.cmdMapDelete.Image = My.Resources.Resources.delete
        Me.cmdMapDelete.Location = New System.Drawing.Point(18, 231)
        Me.cmdMapDelete.Name = "cmdMapDelete"
        Me.cmdMapDelete.Size = New System.Drawing.Size(35, 35)
        Me.cmdMapDelete.TabIndex = 6
        Me.cmdMapDelete.UseVisualStyleBackColor = True
        '
        'cmdCopyToMyMaps
        '
        Me.cmdCopyToMyMaps.Image = My.Resources.Resources.back
        Me.cmdCopyToMyMaps.Location = New System.Drawing.Point(150, 99)
        Me.cmdCopyToMyMaps.Name = "cmdCopyToMyMaps"
        Me.cmdCopyToMyMaps.Size = New System.Drawing.Size(35, 35)
        Me.cmdCopyToMyMaps.TabIndex = 4
        Me.cmdCopyToMyMaps.UseVisualStyleBackColor = True
        '
        'cmdMapRename
        '
        Me.cmdMapRename.Image = My.Resources.Resources.applications
        Me.cmdMapRename.Location = New System.Drawing.Point(59, 231)
        Me.cmdMapRename.Name = "cmdMapRename"
        Me.cmdMapRename.Size = New System.Drawing.Size(35, 35)
        Me.cmdMapRename.TabIndex = 3
        Me.cmdMapRename.UseVisualStyleBackColor = True
        '
        'cmdMapManagerOK
        '
        Me.cmdMapManagerOK.Location = New System.Drawing.Point(248, 238)
        Me.cmdMapManagerOK.Name = "cmdMapManagerOK"
        Me.cmdMapManagerOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdMapManagerOK.TabIndex = 9
        Me.cmdMapManagerOK.Text = "OK"
        Me.cmdMapManagerOK.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(341, 277)
        Me.Controls.Add(Me.cmdMapManagerOK)
        Me.Controls.Add(Me.cmdAcceptRename)
        Me.Controls.Add(Me.txtRename)
        Me.Controls.Add(Me.cmdMapDelete)
        Me.Controls.Add(Me.cmdCopyToMyMaps)
        Me.Controls.Add(Me.cmdMapRename)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Map Manager"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents listMyMaps As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents listOtherMaps As System.Windows.Forms.ListBox
    Friend WithEvents cmdMapRename As System.Windows.Forms.Button
    Friend WithEvents cmdCopyToMyMaps As System.Windows.Forms.Button
    Friend WithEvents cmdMapDelete As System.Windows.Forms.Button
    Friend WithEvents txtRename As System.Windows.Forms.TextBox
    Friend WithEvents cmdAcceptRename As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdMapManagerOK As System.Windows.Forms.Button
End Class
