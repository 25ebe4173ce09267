Imports System.Reflection
Imports System.Threading

<Assembly: Apartment(ApartmentState.STA)>

''' <summary>
''' Each test starts the main form as the program does, as the default instance that the dialog
''' reaches, with the board stand-in at its defaults behind it and the application-data folder in
''' a new temporary place. The forms' default instances are disposed after each test.
''' </summary>
Public MustInherit Class FormTest

    Protected Form As D3375
    Protected Chip As Chip3375
    Protected AppData As String

    Friend Shared ReadOnly Property Forms As Global.TellaLix.DemoBoards.DC1921A.My.MyProject.MyForms
        Get
            Return Global.TellaLix.DemoBoards.DC1921A.My.MyProject.Forms
        End Get
    End Property

    <SetUp>
    Public Sub StartProgram()
        AppData = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(AppData)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", AppData)
        DC590BBoard.Board.Attached = True
        DC590BBoard.Board.Take(Integer.MaxValue)
        Chip = DC590BBoard.Board.Chip
        Chip.Answers = True
        Chip.WriteRegister(0, &H80)
        Chip.Registers(&HD) = 0
        Chip.Registers(&HE) = 25
        Chip.Registers(&HF) = 0
        Form = Forms.D3375
        Form.Show()
        Application.DoEvents()
    End Sub

    <TearDown>
    Public Sub CloseProgram()
        Forms.ResistorValuesform = Nothing
        Forms.D3375 = Nothing
        IO.Directory.Delete(AppData, True)
    End Sub

    ''' <summary>A click as the user makes it: the control's own OnClick, which toggles a check box.</summary>
    Protected Shared Sub Click(ByVal Target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Moves a slider to Value and raises its Scroll event, as a drag that ends there.</summary>
    Protected Shared Sub Scroll(ByVal Slider As ScrollBar, ByVal Value As Integer)
        Slider.Value = Value
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Slider, New Object() {New ScrollEventArgs(ScrollEventType.EndScroll, Value)})
    End Sub

End Class
