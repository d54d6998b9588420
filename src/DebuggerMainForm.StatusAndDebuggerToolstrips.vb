' Declares, as Friend WithEvents fields of the form, status labels, a drop-down button, four named
' ToolStrip containers and their buttons and separators; with Option Strict On, code in this file
' may not rely on implicit narrowing conversions or late binding.
Option Strict On


Partial Public Class DebuggerMainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets any method of this partial class that names one of these fields in a Handles
    ''' clause receive that control's events, and reassigning the field moves those handlers from
    ''' the old control to the new one.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel4 As ToolStripStatusLabel
    ''' <summary>
    ''' CartFreezeInd is a ToolStripDropDownButton rather than a plain button, so it can show a
    ''' drop-down list of items when clicked.
    ''' </summary>
    Friend WithEvents CartFreezeInd As ToolStripDropDownButton
    Friend WithEvents ToolStripStatusLabel5 As ToolStripStatusLabel
    Friend WithEvents ToolStripButton26 As ToolStripButton
    Friend WithEvents ToolStripButton27 As ToolStripButton
    Friend WithEvents ToolStripButton28 As ToolStripButton
    Friend WithEvents ToolStripButton29 As ToolStripButton
    ''' <summary>
    ''' Friend access makes these controls reachable from any code in the same assembly, not only
    ''' from this form.
    ''' </summary>
    Friend WithEvents DebugToolstrip As ToolStrip
    Friend WithEvents ToolStripButton32 As ToolStripButton
    Friend WithEvents ToolStripButton33 As ToolStripButton
    Friend WithEvents ToolStripButton34 As ToolStripButton
    Friend WithEvents ToolStripButton35 As ToolStripButton
    Friend WithEvents ToolStripButton36 As ToolStripButton
    Friend WithEvents ToolStripButton37 As ToolStripButton
    Friend WithEvents ToolStripButton38 As ToolStripButton
    Friend WithEvents SnapshotsToolstrip As ToolStrip
    Friend WithEvents ToolStripButton39 As ToolStripButton
    Friend WithEvents ToolStripButton40 As ToolStripButton
    ''' <summary>
    ''' Separators draw a divider between the neighbouring items of the ToolStrip they are placed
    ''' on.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripButton41 As ToolStripButton
    Friend WithEvents ToolStripButton42 As ToolStripButton
    Friend WithEvents DumpsToolstrip As ToolStrip
    Friend WithEvents ToolStripButton43 As ToolStripButton
    Friend WithEvents ToolStripButton44 As ToolStripButton
    Friend WithEvents ToolStripButton45 As ToolStripButton
    Friend WithEvents ToolStripButton46 As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripButton47 As ToolStripButton
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToolStripButton48 As ToolStripButton
    Friend WithEvents ToolStripButton49 As ToolStripButton
    Friend WithEvents NavToolStrip As ToolStrip
    Friend WithEvents ToolStripButton50 As ToolStripButton
    Friend WithEvents ToolStripButton51 As ToolStripButton
    Friend WithEvents ToolStripButton52 As ToolStripButton
    Friend WithEvents ToolStripButton53 As ToolStripButton
    Friend WithEvents ToolStripButton54 As ToolStripButton
    Friend WithEvents ToolStripButton55 As ToolStripButton
    Friend WithEvents ToolStripButton56 As ToolStripButton
    Friend WithEvents ToolStripButton57 As ToolStripButton
    Friend WithEvents ToolStripButton58 As ToolStripButton
    Friend WithEvents ToolStripButton59 As ToolStripButton
    Friend WithEvents ToolStripButton60 As ToolStripButton
    Friend WithEvents ToolStripButton61 As ToolStripButton
    ''' <summary>
    ''' Each field starts as Nothing and must be assigned a control before its properties are read
    ''' or its events can fire.
    ''' </summary>
    Friend WithEvents ToolStripButton62 As ToolStripButton
End Class
