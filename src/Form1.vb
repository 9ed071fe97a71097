' Declares the fields of a Windows Forms window: a checkbox, menu items, toolbar buttons and
' separators, plus fields for a settings object, two strings and a commands object. Because the
' controls are declared WithEvents, methods in the class can attach to their events with Handles
' clauses. The attribute marks the class as designer-generated.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Left as Nothing here, so any code that reads it must first check that it was assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves its Handles-bound
    ''' handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents checkStrip2 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdServerType As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdNormalServer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdInstagibServer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdRaceServer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdTeeMoServer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdDummyDragServer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdZombieServer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdCatchingServer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdRunSrv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdRunTW As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdMapManager As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdCode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdLanguage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdTeeworldsPath As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdEnglish As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdDeutsch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdToolNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdToolOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdToolSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdToolRunSrv As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdToolRunTW As System.Windows.Forms.ToolStripButton
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdHelp As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Nothing until it is assigned, so any member access before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Private Settings As cls_TSC_Settings
    Private appdata As String
    ''' <summary>
    ''' Public, so code outside the form can read or change it; until it is assigned it holds
    ''' Nothing, which the VB = operator treats as equal to an empty string.
    ''' </summary>
    Public lang As String
    ''' <summary>
    ''' Not declared WithEvents, so no Handles clause can bind to events raised by this object.
    ''' </summary>
    Private objCommands As cls_commands
End Class
