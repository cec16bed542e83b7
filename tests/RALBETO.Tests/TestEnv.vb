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

    ''' <summary>The text (pdftotext) of the PDFs that the PDF printer (cups-pdf, into ~/PDF) writes while the action runs.</summary>
    Public Function PrintedText(ByVal oAct As Action) As String
        Dim sDir As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim oOld As String() = If(Directory.Exists(sDir), Directory.GetFiles(sDir), {})
        Dim oNew = Function() If(Directory.Exists(sDir), Directory.GetFiles(sDir, "*.pdf"), {}).Except(oOld)
        oAct()
        Dim dtEnd As Date = Now.AddSeconds(60)
        Do Until (oNew().Any() AndAlso Run_("lpstat", "-o") = "") OrElse Now > dtEnd
            Pump(500)
        Loop
        Return String.Concat(oNew().Select(Function(x) Run_("pdftotext", "-raw """ & x & """ -")))
    End Function

    Private Function Run_(ByVal sCmd As String, ByVal sArgs As String) As String
        Using p As Process = Process.Start(New ProcessStartInfo(sCmd, sArgs) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

    ''' <summary>The page counter of the preview that PrintList stepped to.</summary>
    Public PreviewPage As String

    ''' <summary>印刷 (the button) of a list (frmPrintPreviewSO), its preview answered: stepped to page 2 (the page counter then in PreviewPage), printed (the pages given, or all) and closed. Returns the PDF's text.</summary>
    Public Function PrintList(ByVal btn As Button, Optional ByVal iPages() As Integer = Nothing) As String
        Dim iStep As Integer = 0
        Return TestEnv.PrintedText(
            Sub()
                Using d As New Dialogs(DialogResult.OK,
                        Function(m As Form)
                            Dim ts As ToolStrip = m.Controls.OfType(Of ToolStrip).FirstOrDefault(Function(t) t.Items.ContainsKey("tsbPrint"))
                            If iStep = 0 AndAlso ts IsNot Nothing AndAlso Ctl(Of TreeView)(m, "treList").Nodes.Count > 0 Then
                                ts.Items("tsbNext").PerformClick()
                                PreviewPage = ts.Items("tstPage").Text
                                iStep = 1
                                m.BeginInvoke(New MethodInvoker(AddressOf ts.Items("tsbPrint").PerformClick))
                            ElseIf iStep = 1 AndAlso m.GetType().Name = "DialogForm" Then
                                If iPages IsNot Nothing Then        ' Mono's print dialog: Pages, from, to
                                    Dim g As GroupBox = m.Controls.OfType(Of GroupBox).Single(Function(x) x.Text = "Print range")
                                    g.Controls.OfType(Of RadioButton).Single(Function(r) r.Text = "Pa&ges").Checked = True
                                    g.Controls.OfType(Of TextBox).First.Text = iPages(0).ToString
                                    g.Controls.OfType(Of TextBox).Last.Text = iPages(1).ToString
                                End If
                                iStep = 2
                                CType(m.AcceptButton, Button).PerformClick()
                            ElseIf iStep = 2 AndAlso ts IsNot Nothing Then
                                m.Close()
                                Return True
                            End If
                            Return False
                        End Function)
                    btn.PerformClick()
                End Using
            End Sub)
    End Function

    ''' <summary>Opens ＡＳＰアップロード as the start does and lists the table of the key picked in its combo.</summary>
    Public Function OpenWebUpload(ByVal eKey As RALBETO.ClsMasterKey.EndKey) As RALBETO.frmWebUpload
        Dim f As New RALBETO.frmWebUpload With {.SetWebKbn = 9}
        f.Show()
        Pump()
        Dim cmb As GrapeCity.Win.Input.Combo = Ctl(Of GrapeCity.Win.Input.Combo)(f, "cmbTable")
        cmb.SelectedIndex = cmb.FindStringExact(CInt(eKey).ToString, -1, GrapeCity.Win.Input.TargetMember.Value)
        Ctl(Of Button)(f, "btnFind").PerformClick()
        Pump()
        Return f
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
''' Records every message box shown while it runs ("title: text") and answers it; any other visible
''' form (the modal forms a handler opens) goes to the given action until that returns True.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Private m_oOnForm As Func(Of Form, Boolean)
    Private WithEvents m_oTimer As New Timer With {.Interval = 100}

    Public Sub New(Optional ByVal eAnswer As DialogResult = DialogResult.OK, Optional ByVal oOnForm As Func(Of Form, Boolean) = Nothing)
        Answer = eAnswer
        m_oOnForm = oOnForm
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
            ElseIf f.Visible AndAlso m_oOnForm IsNot Nothing AndAlso m_oOnForm(f) Then
                m_oOnForm = Nothing
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_oTimer.Stop()
        m_oTimer.Dispose()
    End Sub
End Class
