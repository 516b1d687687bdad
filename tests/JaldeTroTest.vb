Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Editors.Fields

''' <summary>
''' 016 JaldeTro: the focus colour (ClassComEvent), the kana from the IME reading
''' (ClassComKanaEvent) and the address from T_PostCode (ClassComPostCDEvent), on a form of
''' their own as the screens bind them.
''' </summary>
Public Class JaldeTroTest

    Private Shared Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    Private Shared Sub FocusOn(ByVal c As Control)
        c.Focus()
        Pump()
    End Sub

    <Fact>
    Public Sub FocusColourComesAndGoes()
        YJKit.RunUi(
            Sub()
                Using f As New Form, a As New TextBox, b As New TextBox With {.Top = 30}
                    f.Controls.AddRange(New Control() {a, b})
                    a.BackColor = Color.White
                    Dim ev As New JaldeTro.ClassComEvent
                    ev.BindControl(a, Color.SandyBrown)
                    f.Show()
                    FocusOn(a)
                    Assert.Equal(Color.SandyBrown, a.BackColor)
                    FocusOn(b)
                    Assert.Equal(Color.White, a.BackColor)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub KanaFollowsTheTypedReadingAndClearsWithTheKanji()
        YJKit.RunUi(
            Sub()
                Using f As New Form, ime As New GcIme, kanji As New GcTextBox, kana As New GcTextBox With {.Top = 30}
                    f.Controls.AddRange(New Control() {kanji, kana})
                    kana.BackColor = Color.LightCyan
                    Dim ev As New JaldeTro.ClassComKanaEvent
                    ev.BindControl(ime, kanji, kana, Color.SandyBrown)
                    f.Show()
                    FocusOn(kanji)
                    Assert.Equal(Color.SandyBrown, kanji.BackColor)
                    kanji.Text = "やまだ"
                    Assert.Equal("ヤマダ", kana.Text)
                    ' Only a fully cleared kanji box clears the kana.
                    kanji.Text = "やま"
                    Assert.Equal("ヤマダ", kana.Text)
                    kanji.Text = ""
                    Assert.Equal("", kana.Text)
                    FocusOn(kana)
                    Assert.Equal(Color.SandyBrown, kana.BackColor)
                    FocusOn(kanji)
                    Assert.Equal(Color.LightCyan, kana.BackColor)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub PostcodeFillsTheAddressFromTPostCode()
        Using env As New TestEnv
            YJKit.Sql(env, "YJPostCD", "INSERT INTO T_PostCode (PostCode, Address) VALUES ('100-0001', '東京都千代田区千代田');")
            YJKit.RunUi(
                Sub()
                    Using f As New Form, post As New GcMask, addr As New GcTextBox With {.Top = 30, .Width = 200}
                        post.Fields.AddRange(New MaskField() {
                            New MaskPatternField With {.Pattern = "\D", .MinLength = 3, .MaxLength = 3},
                            New MaskLiteralField With {.Text = "-"},
                            New MaskPatternField With {.Pattern = "\D", .MinLength = 4, .MaxLength = 4}})
                        f.Controls.AddRange(New Control() {post, addr})
                        Dim ev As New JaldeTro.ClassComPostCDEvent
                        ev.BindControl(post, addr, Color.SandyBrown)
                        f.Show()

                        FocusOn(post)
                        post.Value = "1000001"
                        FocusOn(addr)
                        Assert.Equal("東京都千代田区千代田", addr.Text)

                        ' Leaving the code unchanged keeps an address edited by hand.
                        addr.Text = "東京都千代田区千代田1-1"
                        FocusOn(post)
                        FocusOn(addr)
                        Assert.Equal("東京都千代田区千代田1-1", addr.Text)

                        ' An unknown code empties the address; clearing the code clears it too.
                        FocusOn(post)
                        post.Value = "9999999"
                        FocusOn(addr)
                        Assert.Equal("", addr.Text)
                        addr.Text = "手入力"
                        post.Value = ""
                        Assert.Equal("", addr.Text)
                    End Using
                End Sub)
        End Using
    End Sub

End Class

''' <summary>
''' What the form tests of the menu, password, backup and JaldeTro parts share: a UI thread of
''' their own, a driver that answers the message boxes and dialogs the code shows, SQL on the
''' test's .ysd files (sqlite3), and registry values.
''' </summary>
Friend Module YJKit

    ''' <summary>Runs SQL on DataPath\Name.ysd and gives the output, trimmed.</summary>
    Public Function Sql(ByVal env As TestEnv, ByVal name As String, ByVal text As String) As String
        Return SqlAt(Path.Combine(env.Root, "Data", name & ".ysd"), text)
    End Function

    Public Function SqlAt(ByVal file As String, ByVal text As String) As String
        Return RunSqlite(file, text).Trim()
    End Function

    Private Function RunSqlite(ByVal file As String, ByVal input As String) As String
        Dim psi As New ProcessStartInfo("sqlite3", """" & file & """") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True,
            .RedirectStandardError = True}
        Using p As Process = Process.Start(psi)
            p.StandardInput.Write(input)
            p.StandardInput.Close()
            Dim o As String = p.StandardOutput.ReadToEnd()
            Dim e As String = p.StandardError.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException("sqlite3: " & e)
            Return o
        End Using
    End Function

    Public Sub Reg(ByVal name As String, ByVal value As String)
        Call New DordaVo.ClassComReg().WriteRegValue("COMMON", name, value)
    End Sub

    ''' <summary>Runs the body on a UI thread of its own and hands on what it throws.</summary>
    Public Sub RunUi(ByVal body As Action)
        Dim err As Exception = Nothing
        Dim th As New Thread(Sub()
                                 Try
                                     body()
                                 Catch ex As Exception
                                     err = ex
                                 End Try
                             End Sub)
        th.SetApartmentState(ApartmentState.STA)
        th.IsBackground = True
        th.Start()
        If Not th.Join(TimeSpan.FromMinutes(2)) Then
            ' A screen left hanging would answer the next tests' message boxes: it is stopped.
            th.Abort()
            Throw New TimeoutException("the screen did not come back")
        End If
        If err IsNot Nothing Then ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    Public Function Ctl(ByVal f As Control, ByVal name As String) As Control
        Dim found() As Control = f.Controls.Find(name, True)
        If found.Length = 0 Then Throw New ArgumentException("no control " & name & " on " & f.Name)
        Return found(0)
    End Function

    Public Sub Click(ByVal f As Control, ByVal name As String)
        CType(Ctl(f, name), Button).PerformClick()
    End Sub

    Public Function IsMessageBox(ByVal f As Form) As Boolean
        Return f.GetType().Name = "MessageBoxForm"
    End Function

    ''' <summary>Closes a screen the way its user would: its cancel or end button, else Close.</summary>
    Public Sub CloseScreen(ByVal f As Form)
        f.DialogResult = DialogResult.Cancel
        f.Close()
    End Sub

    ''' <summary>
    ''' Answers, in order, the forms that open while the code under test runs: a step waits for the
    ''' form it names, then runs on that form's message loop. Message boxes that no step expects are
    ''' noted and closed, so a test never hangs on one.
    ''' </summary>
    Public Class Driver
        Implements IDisposable

        Private ReadOnly Steps As New Queue(Of Tuple(Of Func(Of Form, Boolean), Action(Of Form)))
        Private ReadOnly Seen As New HashSet(Of Form)
        Private ReadOnly Answered As New HashSet(Of Form)
        Private WithEvents Tick As New System.Windows.Forms.Timer With {.Interval = 50}
        Private Running As Boolean
        Private Failure As Exception

        ''' <summary>Texts of every message box shown, in order.</summary>
        Public ReadOnly Messages As New List(Of String)
        ''' <summary>Message boxes no step expected.</summary>
        Public ReadOnly Unexpected As New List(Of String)
        ''' <summary>Full type names of the other forms seen open, in order.</summary>
        Public ReadOnly FormsSeen As New List(Of String)

        Public Sub New()
            Tick.Start()
        End Sub

        Public Sub OnForm(ByVal match As Func(Of Form, Boolean), ByVal act As Action(Of Form))
            Steps.Enqueue(Tuple.Create(match, act))
        End Sub

        Public Sub OnForm(ByVal formName As String, ByVal act As Action(Of Form))
            OnForm(Function(f) f.Name = formName AndAlso f.Visible, act)
        End Sub

        ''' <summary>The next message box is answered with the button of this text (OK, Yes, No, Cancel).</summary>
        Public Sub Answer(ByVal buttonText As String)
            OnForm(AddressOf IsMessageBox,
                   Sub(f)
                       For Each c As Control In f.Controls
                           If TypeOf c Is Button AndAlso c.Text = buttonText Then
                               CType(c, Button).PerformClick()
                               Return
                           End If
                       Next
                       Throw New InvalidOperationException("no button " & buttonText & " on """ & MessageText(f) & """")
                   End Sub)
        End Sub

        ''' <summary>Pumps messages until every step ran, and hands on what a step threw.</summary>
        Public Sub WaitDone(Optional ByVal seconds As Integer = 30)
            Dim limit As Date = Now.AddSeconds(seconds)
            While (Steps.Count > 0 OrElse Running) AndAlso Now < limit AndAlso Failure Is Nothing
                Application.DoEvents()
                Thread.Sleep(10)
            End While
            If Failure IsNot Nothing Then ExceptionDispatchInfo.Capture(Failure).Throw()
            If Steps.Count > 0 Then Throw New TimeoutException(Steps.Count & " step(s) never ran; messages: " & String.Join(" / ", Messages))
        End Sub

        Private Sub Tick_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Tick.Tick
            Dim open As New List(Of Form)
            For Each f As Form In Application.OpenForms
                open.Add(f)
            Next
            For Each f As Form In open
                If Seen.Add(f) Then
                    If IsMessageBox(f) Then Messages.Add(MessageText(f)) Else FormsSeen.Add(f.GetType().FullName)
                End If
            Next
            If Running Then Return
            ' The form on top first.
            For i As Integer = open.Count - 1 To 0 Step -1
                Dim f As Form = open(i)
                If Answered.Contains(f) Then Continue For
                If Steps.Count > 0 AndAlso Steps.Peek().Item1(f) Then
                    Dispatch(f, Steps.Dequeue().Item2)
                    Return
                End If
            Next
            ' A message box nobody waits for: note it and answer OK, else Yes.
            For Each f As Form In open
                If IsMessageBox(f) AndAlso f.Visible AndAlso Not Answered.Contains(f) Then
                    Unexpected.Add(MessageText(f))
                    Dispatch(f, Sub(box)
                                    Dim buttons As New List(Of Button)
                                    For Each c As Control In box.Controls
                                        If TypeOf c Is Button Then buttons.Add(CType(c, Button))
                                    Next
                                    Dim pick As Button = If(buttons.FirstOrDefault(Function(b) b.Text = "OK"),
                                                         If(buttons.FirstOrDefault(Function(b) b.Text = "Yes"), buttons.FirstOrDefault()))
                                    If pick IsNot Nothing Then pick.PerformClick()
                                End Sub)
                    Return
                End If
            Next
        End Sub

        Private Sub Dispatch(ByVal f As Form, ByVal act As Action(Of Form))
            If IsMessageBox(f) Then Answered.Add(f)
            Running = True
            f.BeginInvoke(New MethodInvoker(
                Sub()
                    ' Cleared first: the step may open a message box that a later step answers.
                    Running = False
                    Try
                        act(f)
                    Catch ex As Exception
                        If Failure Is Nothing Then Failure = ex
                        Try
                            f.Close()
                        Catch
                        End Try
                    End Try
                End Sub))
        End Sub

        Public Shared Function MessageText(ByVal f As Form) As String
            Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If fi Is Nothing Then Return f.Text
            Return CStr(fi.GetValue(f))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Tick.Stop()
            Tick.Dispose()
        End Sub
    End Class

End Module
