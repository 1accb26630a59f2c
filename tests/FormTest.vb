Imports System.IO
Imports System.Reflection

' The forms are default instances shared by the whole program, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts on a fresh copy of the shipped data file, with the fonts installed and new
''' default form instances.
''' </summary>
Public MustInherit Class FormTest
    Protected Shared ReadOnly Dir As String = Path.GetDirectoryName(GetType(NewClock).Assembly.Location)

    Protected Sub New()
        ' An earlier test's forms may belong to another thread's My.Forms, and their timers,
        ' which are no components of the form, would tick on in this test's message loops.
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            For Each field As FieldInfo In form.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                If field.FieldType Is GetType(Timer) Then CType(field.GetValue(form), Timer).Enabled = False
            Next
        Next
        My.Forms.NewClock = Nothing
        My.Forms.NewSettings = Nothing
        My.Forms.Stopwatch = Nothing
        My.Forms.Countdown = Nothing
        File.Copy(Path.Combine(Dir, "Shipped.sdf"), Path.Combine(Dir, "RockClockDatabase1.sdf"), True)
        Directory.CreateDirectory("\Windows\fonts")
        For Each font As String In {"Aftershock.ttf", "AftershockCond.ttf"}
            File.Copy(Path.Combine(Dir, "Resources", font), "\Windows\fonts\" & font, True)
        Next
    End Sub

    Protected Shared Function GetField(target As Object, name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function

    Protected Shared Sub SetField(target As Object, name As String, value As Object)
        target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(target, value)
    End Sub

    ''' <summary>Calls a private handler or routine of a form.</summary>
    Protected Shared Function Run(target As Object, name As String, ParamArray args() As Object) As Object
        Dim method As MethodInfo = target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
        If args.Length = 0 And method.GetParameters().Length = 2 Then args = {Nothing, EventArgs.Empty}
        Return method.Invoke(target, args)
    End Function

    Protected Shared Function Alarms() As RockClockDatabase1DataSet.RCAlarmsDataTable
        Dim table As New RockClockDatabase1DataSet.RCAlarmsDataTable()
        Call New RockClockDatabase1DataSetTableAdapters.RCAlarmsTableAdapter().Fill(table)
        Return table
    End Function

    Protected Shared Function Settings() As RockClockDatabase1DataSet.RCSettingsRow
        Dim table As New RockClockDatabase1DataSet.RCSettingsDataTable()
        Call New RockClockDatabase1DataSetTableAdapters.RCSettingsTableAdapter().Fill(table)
        Return table.FindBySetID(1)
    End Function

    Protected Shared Sub SaveAlarm(id As Integer, name As String, hour As Integer, minute As Integer, active As Byte)
        Dim table As RockClockDatabase1DataSet.RCAlarmsDataTable = Alarms()
        Dim row As RockClockDatabase1DataSet.RCAlarmsRow = table.FindByAlarmID(id)
        row.Alarm_Name = name : row.SetHour = hour : row.SetMin = minute : row.Active = active
        Call New RockClockDatabase1DataSetTableAdapters.RCAlarmsTableAdapter().Update(table)
    End Sub

    Protected Shared Sub SaveSetting(column As String, value As Object)
        Dim table As New RockClockDatabase1DataSet.RCSettingsDataTable()
        Dim adapter As New RockClockDatabase1DataSetTableAdapters.RCSettingsTableAdapter()
        adapter.Fill(table)
        table.FindBySetID(1)(column) = value
        adapter.Update(table)
    End Sub

    ''' <summary>
    ''' Answers the next form that match picks out, as a person would, once this thread's next
    ''' modal dialog shows it.
    ''' </summary>
    Protected Shared Sub Answer(match As Func(Of Form, Boolean), answer As Action(Of Form))
        Dim timer As New Timer() With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim form As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(match)
                                   If form Is Nothing Then Exit Sub
                                   timer.Dispose()
                                   answer(form)
                               End Sub
        timer.Start()
    End Sub

    Protected Shared Sub AnswerMessageBox(result As DialogResult)
        Answer(Function(form) form.GetType().Name.Contains("MessageBox"), Sub(form) form.DialogResult = result)
    End Sub

    ''' <summary>
    ''' Application.Exit, which the program calls on its way out, leaves a quit message for this
    ''' thread's next message loop: an empty dialog takes it, so later message boxes stay open.
    ''' </summary>
    Protected Shared Sub TakeQuitMessage()
        Using form As New Form()
            AddHandler form.Shown, Sub() form.Close()
            form.ShowDialog()
        End Using
    End Sub

    ''' <summary>Captures what the stand-ins write to standard error while action runs.</summary>
    Protected Shared Function StandardError(action As Action) As String
        Dim saved As TextWriter = Console.Error
        Dim writer As New StringWriter()
        Console.SetError(writer)
        Try
            action()
        Finally
            Console.SetError(saved)
        End Try
        Return writer.ToString()
    End Function
End Class
