<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addvoteForm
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
        Me.listVotes = New System.Windows.Forms.ListBox
        Me.txtVotes = New System.Windows.Forms.TextBox
        Me.cmdVotes = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'listVotes
        '
        Me.listVotes.FormattingEnabled = True
        Me.listVotes.Location = New System.Drawing.Point(0, 0)
        Me.listVotes.Name = "listVotes"
        Me.listVotes.Size = New System.Drawing.Size(220, 121)
        Me.listVotes.TabIndex = 0
        '
        'txtVotes
        '
        Me.txtVotes.Location = New System.Drawing.Point(0, 124)
        Me.txtVotes.Name = "txtVotes"
        Me.txtVotes.Size = New System.Drawing.Size(220, 20)
        Me.txtVotes.TabIndex = 1
        '
        'cmdVotes
        '
        Me.cmdVotes.Location = New System.Drawing.Point(0, 147)
        Me.cmdVotes.Name = "cmdVotes"
        Me.cmdVotes.Size = New System.Drawing.Size(73, 23)
        Me.cmdVotes.TabIndex = 2
        Me.cmdVotes.Text = "Add"
        Me.cmdVotes.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(73, 147)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(73, 23)
        Me.cmdDelete.TabIndex = 3
        Me.cmdDelete.Text = "Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(149, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "0 Votes"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(0, 173)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(220, 23)
        Me.cmdOK.TabIndex = 5
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'addvoteForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(220, 196)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdVotes)
        Me.Controls.Add(Me.txtVotes)
        Me.Controls.Add(Me.listVotes)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "addvoteForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents listVotes As System.Windows.Forms.ListBox
    Public WithEvents txtVotes As System.Windows.Forms.TextBox
    Public WithEvents cmdVotes As System.Windows.Forms.Button
    Public WithEvents cmdDelete As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cmdOK As System.Windows.Forms.Button
End Class
