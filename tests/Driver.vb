Imports System.Reflection
Imports System.Threading

' Runs each test on a thread of its own, as the program's UI thread, with the stand-in's input and
' output files in a fresh folder.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Driver

    Public Sub Run(test As Action, ParamArray inputs As String())
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Environment.SetEnvironmentVariable("SMKBABEL_INPUTS", Path.Combine(folder, "inputs.txt"))
        Environment.SetEnvironmentVariable("SMKBABEL_OUTPUTS", Path.Combine(folder, "outputs.txt"))
        SetInputs(inputs)
        Dim failure As Exception = Nothing
        Dim ui As New Thread(Sub()
                                 Try
                                     test()
                                 Catch ex As Exception
                                     failure = ex
                                 Finally
                                     For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                         f.Dispose()
                                     Next
                                 End Try
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        ui.Start()
        If Not ui.Join(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("The forms did not return; a message box may be waiting.")
        Directory.Delete(folder, True)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' Writes the module's inputs, a "NAME value" line each.
    Public Sub SetInputs(ParamArray inputs As String())
        File.WriteAllLines(Environment.GetEnvironmentVariable("SMKBABEL_INPUTS"), inputs)
    End Sub

    ' The lines the stand-in recorded for the calls sent to the module.
    Public Function Sent() As String()
        Dim outputs = Environment.GetEnvironmentVariable("SMKBABEL_OUTPUTS")
        Return If(File.Exists(outputs), File.ReadAllLines(outputs), New String() {})
    End Function

    ' Lets the open forms' timers tick for the given time.
    Public Sub Pump(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(5)
        Loop While DateTime.Now < until
    End Sub

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ' Raises a control's own event through its protected On... method, as a user's action would.
    Public Sub Raise(control As Control, eventName As String, args As EventArgs)
        control.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {args})
    End Sub

    ' Opens the menu, which connects to the module on Load, and clicks one of its buttons.
    Public Function OpenFromMenu(Of T As Form)(button As Func(Of fMain, Button)) As T
        Dim menu As New fMain()
        menu.Show()
        button(menu).PerformClick()
        Return OpenForm(Of T)()
    End Function
End Module
