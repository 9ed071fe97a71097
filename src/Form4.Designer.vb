<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.listMap = New System.Windows.Forms.ListView()
        Me.txtlistMap = New System.Windows.Forms.TextBox()
        Me.cmdAddMap = New System.Windows.Forms.Button()
        Me.cmdCancelMap = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'listMap
        '
        Me.listMap.Location = New System.Drawing.Point(12, 12)
        Me.listMap.Name = "listMap"
        Me.listMap.Size = New System.Drawing.Size(268, 97)
        Me.listMap.TabIndex = 0
        Me.listMap.UseCompatibleStateImageBehavior = False
        Me.listMap.View = System.Windows.Forms.View.List
        '
        'txtlistMap
        '
        Me.txtlistMap.Location = New System.Drawing.Point(12, 118)
        Me.txtlistMap.Name = "txtlistMap"
        Me.txtlistMap.Size = New System.Drawing.Size(187, 20)
        Me.txtlistMap.TabIndex = 1
        '
        'cmdAddMap
        '
        Me.cmdAddMap.Location = New System.Drawing.Point(205, 116)
        Me.cmdAddMap.Name = "cmdAddMap"
        Me.cmdAddMap.Size = New System.Drawing.Size(75, 23)
        Me.cmdAddMap.TabIndex = 2
        Me.cmdAddMap.Text = "Open"
        Me.cmdAddMap.UseVisualStyleBackColor = True
        '
        'cmdCancelMap
        '
        Me.cmdCancelMap.Location = New System.Drawing.Point(205, 145)
        Me.cmdCancelMap.Name = "cmdCancelMap"
        Me.cmdCancelMap.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancelMap.TabIndex = 3
        Me.cmdCancelMap.Text = "Cancel"
        Me.cmdCancelMap.UseVisualStyleBackColor = True
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 172)
        Me.Controls.Add(Me.cmdCancelMap)
        Me.Controls.Add(Me.cmdAddMap)
        Me.Controls.Add(Me.txtlistMap)
        Me.Controls.Add(Me.listMap)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form4"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Choose Map"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents listMap As System.Windows.Forms.ListView
    Friend WithEvents txtlistMap As System.Windows.Forms.TextBox
    Friend WithEvents cmdAddMap As System.Windows.Forms.Button
    Friend WithEvents cmdCancelMap As System.Windows.Forms.Button
End Class
