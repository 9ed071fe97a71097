<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditServerInfo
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
        Me.txtServerInfo = New System.Windows.Forms.TextBox
        Me.cmdServerInfoEditOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtServerInfo
        '
        Me.txtServerInfo.Location = New System.Drawing.Point(0, 0)
        Me.txtServerInfo.Multiline = True
        Me.txtServerInfo.Name = "txtServerInfo"
        Me.txtServerInfo.Size = New System.Drawing.Size(144, 154)
        Me.txtServerInfo.TabIndex = 0
        '
        'cmdServerInfoEditOK
        '
        Me.cmdServerInfoEditOK.Location = New System.Drawing.Point(0, 150)
        Me.cmdServerInfoEditOK.Name = "cmdServerInfoEditOK"
        Me.cmdServerInfoEditOK.Size = New System.Drawing.Size(144, 23)
        Me.cmdServerInfoEditOK.TabIndex = 1
        Me.cmdServerInfoEditOK.Text = "OK"
        Me.cmdServerInfoEditOK.UseVisualStyleBackColor = True
        '
        'EditServerInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(144, 174)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdServerInfoEditOK)
        Me.Controls.Add(Me.txtServerInfo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EditServerInfo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents txtServerInfo As System.Windows.Forms.TextBox
    Public WithEvents cmdServerInfoEditOK As System.Windows.Forms.Button
End Class
