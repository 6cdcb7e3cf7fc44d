Imports System.Windows.Forms
Imports Chemical_Calculator
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a person would. Each test starts as on a first day of the
''' evaluation, and the evaluation dates are put back and every form closed afterwards.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly SavedFirstRun As String = GetSetting("galbezo", "ActiveLock", "FirstRun")
    Private ReadOnly SavedLastRun As String = GetSetting("galbezo", "ActiveLock", "LastRun")

    Protected Sub New()
        SetRuns(Now, Now)
    End Sub

    Protected Shared Sub SetRuns(ByVal FirstRun As Date, ByVal LastRun As Date)
        SaveSetting("galbezo", "ActiveLock", "FirstRun", FirstRun.ToString("o"))
        SaveSetting("galbezo", "ActiveLock", "LastRun", LastRun.ToString("o"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
            Open.Dispose()
        Next
        Restore("FirstRun", SavedFirstRun)
        Restore("LastRun", SavedLastRun)
    End Sub

    Private Shared Sub Restore(ByVal Key As String, ByVal Saved As String)
        If Saved = "" Then
            DeleteSetting("galbezo", "ActiveLock", Key)
        Else
            SaveSetting("galbezo", "ActiveLock", Key, Saved)
        End If
    End Sub

    ''' <summary>
    ''' Runs a step that opens dialogs. A timer answers each dialog as it opens, with Answer where
    ''' given, then closes it. Returns what each showed: a message box's text, else the form's name.
    ''' </summary>
    Friend Shared Function Dialogs(ByVal StepToRun As Action, Optional ByVal Answer As Action(Of Form) = Nothing) As List(Of String)
        Dim Seen As New List(Of String)
        Dim Closer As New Timer With {.Interval = 100}
        AddHandler Closer.Tick, Sub()
                                    For Each Open As Form In Application.OpenForms.Cast(Of Form).Where(Function(F) F.Modal).ToList()
                                        Dim Message = Open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                        Seen.Add(If(Message Is Nothing, Open.Name, CStr(Message.GetValue(Open))))
                                        If Answer IsNot Nothing Then Answer(Open)
                                        Open.Close()
                                    Next
                                End Sub
        Closer.Start()
        Try
            StepToRun()
        Finally
            Closer.Dispose()
        End Try
        Return Seen
    End Function

    ''' <summary>
    ''' Starts the main window as the program does; the register dialog it opens first is closed.
    ''' </summary>
    Friend Shared Function ShowMain() As frmMain
        Dim Main As New frmMain
        Assert.Equal({"frmRegister"}, Dialogs(AddressOf Main.Show))
        Return Main
    End Function

    ''' <summary>
    ''' What a step prints: the Printer writes its pages to standard output.
    ''' </summary>
    Friend Shared Function Printed(ByVal StepToRun As Action) As String
        Dim Page As New IO.StringWriter
        Dim Before = Console.Out
        Console.SetOut(Page)
        Try
            StepToRun()
        Finally
            Console.SetOut(Before)
        End Try
        Return Page.ToString()
    End Function
End Class
