' Holds the designer-declared controls and the per-output resistor data for a Windows form that
' edits resistor values, tolerances and slave flags for eight outputs numbered B1 to B8. Private
' constants supply a default Rup/Rlo pair for each output, a tolerance of 1 for each resistor, and
' False for each slave flag. Matching public fields carry the current values for other code to
' read. The constructor builds the controls through InitializeComponent, and Dispose releases the
' components container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ResistorValuesform
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can bind to its events; being Public, code
    ''' outside the form can still set tips through it.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' The first four labels are Public and the rest Friend, so only these four are reachable from
    ''' outside the assembly; all use WithEvents so handlers in the class can attach with Handles.
    ''' </summary>
    Public WithEvents B2RupTolLabel As System.Windows.Forms.Label
    Public WithEvents B2RloTolLabel As System.Windows.Forms.Label
    Public WithEvents B2SenSumLabel As System.Windows.Forms.Label
    Public WithEvents B3RupTolLabel As System.Windows.Forms.Label
    Friend WithEvents B3RloTolLabel As System.Windows.Forms.Label
    Friend WithEvents B3SenSumLabel As System.Windows.Forms.Label
    Friend WithEvents B4RupTolLabel As System.Windows.Forms.Label
    Friend WithEvents B4RloTolLabel As System.Windows.Forms.Label
    Friend WithEvents B4SenSumLabel As System.Windows.Forms.Label
    Friend WithEvents B5RupTolLabel As System.Windows.Forms.Label
    Friend WithEvents B5RloTolLabel As System.Windows.Forms.Label
    Friend WithEvents B5SenSumLabel As System.Windows.Forms.Label
    Friend WithEvents B6SenSumLabel As System.Windows.Forms.Label
    Friend WithEvents B6RloTolLabel As System.Windows.Forms.Label
    Friend WithEvents B6RupTolLabel As System.Windows.Forms.Label
    Friend WithEvents TxtVOUTx As System.Windows.Forms.TextBox
    ''' <summary>
    ''' WithEvents lets Click handlers bind to these three buttons through Handles clauses rather
    ''' than AddHandler calls.
    ''' </summary>
    Friend WithEvents cmdApply As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerPacks line shapes are drawn only while they belong to a ShapeContainer, which is why
    ''' ShapeContainer1 is declared alongside them.
    ''' </summary>
    Friend WithEvents Line21 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line20 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The checkboxes run from 2 to 8, the same range as the Slave2 to Slave8 flags and their
    ''' defaults, so output 1 has no slave setting.
    ''' </summary>
    Friend WithEvents CheckSlave2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckSlave3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckSlave4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckSlave5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckSlave6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckSlave7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckSlave8 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Consts without an access modifier are Private, so only this class can read these defaults.
    ''' For B1 to B6 each Rup default is at least its Rlo, for example 1020 against 287 for B1. B7
    ''' and B8 reverse that, with 422 against 649 and 280 against 732.
    ''' </summary>
    Const RupB1def As Single = 1020 '   1.02K
    Const RloB1def As Single = 287 '     287 
    Const RupB2def As Single = 1070 '   1.07K
    Const RloB2def As Single = 340 '     340 
    Const RupB3def As Single = 1020 '   1.02K
    Const RloB3def As Single = 412 '     412 
    Const RupB4def As Single = 732 '     732
    Const RloB4def As Single = 412 '     412
    Const RupB5def As Single = 649 '     649
    Const RloB5def As Single = 432 '     432
    Const RupB6def As Single = 464 '   464
    Const RloB6def As Single = 432 '   432
    Const RupB7def As Single = 422
    Const RloB7def As Single = 649
    Const RupB8def As Single = 280
    Const RloB8def As Single = 732

    ''' <summary>
    ''' Every default tolerance is 1, for both resistors of all eight outputs.
    ''' </summary>
    Const RupB1deftol As Single = 1
    Const RloB1deftol As Single = 1
    Const RupB2deftol As Single = 1
    Const RloB2deftol As Single = 1
    Const RupB3deftol As Single = 1
    Const RloB3deftol As Single = 1
    Const RupB4deftol As Single = 1
    Const RloB4deftol As Single = 1
    Const RupB5deftol As Single = 1
    Const RloB5deftol As Single = 1
    Const RupB6deftol As Single = 1
    Const RloB6deftol As Single = 1
    Const RupB7deftol As Single = 1
    Const RloB7deftol As Single = 1
    Const RupB8deftol As Single = 1
    Const RloB8deftol As Single = 1

    ''' <summary>
    ''' All seven slave defaults are False.
    ''' </summary>
    Const Slave2def As Boolean = False
    Const Slave3def As Boolean = False
    Const Slave4def As Boolean = False
    Const Slave5def As Boolean = False
    Const Slave6def As Boolean = False
    Const Slave7def As Boolean = False
    Const Slave8def As Boolean = False

    ''' <summary>
    ''' Nothing in this file assigns these fields, so a new form reads 0 from each until other code
    ''' sets them. Single stores whole values such as 1020 or 287 exactly.
    ''' </summary>
    Public RupB1 As Single 'resistor values for outputs for calculating values for uC including resistor tolerance
    Public RloB1 As Single
    Public RupB2 As Single
    Public RloB2 As Single
    Public RupB3 As Single
    Public RloB3 As Single
    Public RupB4 As Single
    Public RloB4 As Single
    Public RupB5 As Single
    Public RloB5 As Single
    Public RupB6 As Single
    Public RloB6 As Single
    Public RupB7 As Single
    Public RloB7 As Single
    Public RupB8 As Single
    Public RloB8 As Single

    ''' <summary>
    ''' A second Rup/Rlo set with the same eight-output layout as the fields above, held separately
    ''' from them. Like them, it starts at 0.
    ''' </summary>
    Public RupB1trnc As Single 'resistor values for outputs for calculating values for uC including resistor tolerance
    Public RloB1trnc As Single
    Public RupB2trnc As Single
    Public RloB2trnc As Single
    Public RupB3trnc As Single
    Public RloB3trnc As Single
    Public RupB4trnc As Single
    Public RloB4trnc As Single
    Public RupB5trnc As Single
    Public RloB5trnc As Single
    Public RupB6trnc As Single
    Public RloB6trnc As Single
    Public RupB7trnc As Single
    Public RloB7trnc As Single
    Public RupB8trnc As Single
    Public RloB8trnc As Single

    ''' <summary>
    ''' These multipliers also start at 0 until assigned elsewhere, so any product taken with them
    ''' before then is 0.
    ''' </summary>
    Public Vout1Mult As Single   ' multiplier value to multiply the internal 1V source for output1.  
    Public Vout2Mult As Single   ' multiplier value to multiply the internal 1V source for output2.  
    Public Vout3Mult As Single   ' multiplier value to multiply the internal 1V source for output3.  
    Public Vout4Mult As Single   ' multiplier value to multiply the internal 1V source for output4.  
    Public Vout5Mult As Single   ' multiplier value to multiply the internal 1V source for output5.  
    Public Vout6Mult As Single   ' multiplier value to multiply the internal 1V source for output6.  
    Public Vout7Mult As Single   ' multiplier value to multiply the internal 1V source for output7.  
    Public Vout8Mult As Single   ' multiplier value to multiply the internal 1V source for output8.  

    ''' <summary>
    ''' Boolean fields start False, which equals Slave2def through Slave8def, so an unset form
    ''' already matches the slave defaults.
    ''' </summary>
    Public Slave2 As Boolean
    Public Slave3 As Boolean
    Public Slave4 As Boolean
    Public Slave5 As Boolean
    Public Slave6 As Boolean
    Public Slave7 As Boolean
    Public Slave8 As Boolean

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, since each of them is Nothing
    ''' until it does. DebuggerNonUserCode makes the debugger step over this constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True when reached through Dispose() and False from the finalizer. Managed
        ' components are released only in the first case, and the Nothing check covers a form that
        ' never created a container.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so the form's window handle and child controls are
        ' freed even when components is Nothing.
        MyBase.Dispose(Disposing)
    End Sub

End Class
