Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Reflection

''' <summary>
''' What the tests share: the program's database (through the SQL Server stand-in), the web centre
''' stand-in's clock, and the message boxes a screen shows (recorded and answered).
''' </summary>
Public Module TestEnv

    Public ReadOnly Property ConnectionString As String
        Get
            Return ConfigurationManager.ConnectionStrings("RALBETO.My.MySettings.RALBETODataConnectionString").ConnectionString
        End Get
    End Property

    ''' <summary>Runs SQL with @p0, @p1, … parameters and returns the rows changed.</summary>
    Public Function Exec(ByVal sSql As String, ByVal ParamArray oArgs() As Object) As Integer
        Using cn As New SqlConnection(ConnectionString), cmd As New SqlCommand(sSql, cn)
            For i As Integer = 0 To oArgs.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(oArgs(i), DBNull.Value))
            Next
            cn.Open()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(ByVal sSql As String, ByVal ParamArray oArgs() As Object) As Object
        Using cn As New SqlConnection(ConnectionString), cmd As New SqlCommand(sSql, cn)
            For i As Integer = 0 To oArgs.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(oArgs(i), DBNull.Value))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Sets the web centre's Japan clock (it runs on from there), so that the service hours hold.</summary>
    Public Sub SetCenterClock(ByVal dt As Date)
        File.WriteAllText("/var/lib/webcenter/clock.txt", dt.ToString("yyyy/MM/dd HH:mm:ss"))
    End Sub

    ''' <summary>A control of the form, by its name.</summary>
    Public Function Ctl(Of T As Control)(ByVal f As Control, ByVal sName As String) As T
        Return CType(f.Controls.Find(sName, True)(0), T)
    End Function

    ''' <summary>Lets the form's events run until nothing is left to do.</summary>
    Public Sub Pump(Optional ByVal iMs As Integer = 300)
        Dim dtEnd As Date = Now.AddMilliseconds(iMs)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < dtEnd
    End Sub
End Module

''' <summary>
''' Base of the tests that run the program's code: under the test runner, Mono's settings provider
''' reads the runner's own .exe.config, so the program's settings are set here from its app.config
''' (which the test assembly carries), as SanpaiWEB.exe.config gives them when the program runs.
''' </summary>
Public MustInherit Class ProgramTest
    Shared Sub New()
        Dim t As Type = GetType(RALBETO.CAsp).Assembly.GetType("RALBETO.My.MySettings")
        Dim oSettings As ApplicationSettingsBase = CType(t.GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
        oSettings("RALBETODataConnectionString") = TestEnv.ConnectionString
    End Sub
End Class

''' <summary>
''' Records every message box shown while it runs ("title: text") and answers it.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Private WithEvents m_oTimer As New Timer With {.Interval = 100}

    Public Sub New(Optional ByVal eAnswer As DialogResult = DialogResult.OK)
        Answer = eAnswer
        m_oTimer.Start()
    End Sub

    Private Sub Tick_(ByVal sender As Object, ByVal e As EventArgs) Handles m_oTimer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim sText As String = ""
                For Each fi As FieldInfo In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
                    If fi.FieldType Is GetType(String) AndAlso fi.Name.ToLower().Contains("text") Then sText = CStr(fi.GetValue(f))
                Next
                Messages.Add(f.Text & ": " & sText)
                f.DialogResult = Answer
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_oTimer.Stop()
        m_oTimer.Dispose()
    End Sub
End Class
