' Stand-in for the ActiveLock licensing control, which needs COM, not to be had here.
' CreateObject("galbezo.ActiveLock") finds it by its ProgId. It only keeps the evaluation
' dates, with GetSetting and SaveSetting (app "galbezo", section "ActiveLock"); it makes no
' key and never registers the user.
<System.Runtime.InteropServices.ProgId("galbezo.ActiveLock")>
Public Class ActiveLock
    Implements galbezo.ActiveLock

    Private ReadOnly FirstRun As Date
    Private ReadOnly PreviousRun As Date

    ''' <summary>
    ''' Reads the first and last run, records the first run if there is none, and records this
    ''' run as the last. The dates are kept in the round-trip form "o".
    ''' </summary>
    Public Sub New()
        Dim ThisRun As String = Now.ToString("o")
        FirstRun = ReadDate("FirstRun", ThisRun)
        PreviousRun = ReadDate("LastRun", ThisRun)
        SaveSetting("galbezo", "ActiveLock", "FirstRun", FirstRun.ToString("o"))
        SaveSetting("galbezo", "ActiveLock", "LastRun", ThisRun)
    End Sub

    Private Shared Function ReadDate(ByVal Key As String, ByVal DefaultValue As String) As Date
        Return Date.Parse(GetSetting("galbezo", "ActiveLock", Key, DefaultValue), Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.RoundtripKind)
    End Function

    ''' <summary>
    ''' Always False: nothing registers the user.
    ''' </summary>
    Public ReadOnly Property RegisteredUser() As Boolean Implements galbezo.ActiveLock.RegisteredUser
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Whole days since the first run.
    ''' </summary>
    Public ReadOnly Property UsedDays() As Integer Implements galbezo.ActiveLock.UsedDays
        Get
            Return Now.Subtract(FirstRun).Days
        End Get
    End Property

    ''' <summary>
    ''' The last run recorded before this one; this run where none was.
    ''' </summary>
    Public ReadOnly Property LastRunDate() As Date Implements galbezo.ActiveLock.LastRunDate
        Get
            Return PreviousRun
        End Get
    End Property

    Public Sub About() Implements galbezo.ActiveLock.About
        MsgBox("ActiveLock stand-in: keeps the evaluation dates; registers no one.", MsgBoxStyle.Information, "About ActiveLock")
    End Sub
End Class
