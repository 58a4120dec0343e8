Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' Drives the real Form1 through its own controls, on a fresh copy of the dictionary at
''' Application.StartupPath, where Form1_Load looks for it.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Runs Form1 against a fresh copy of its dictionary and checks what each control does, both on
    ''' screen and in the stored use counts. The constructor copies the database, starts a timer
    ''' that answers any dialog, and shows the form, so every test starts from the same state. Tests
    ''' press keys by control name, read the list, and query SQLite directly through Uses.
    ''' m_DialogsAnswered counts the dialogs the timer closed, so a test can tell whether a message
    ''' or InputBox appeared.
    ''' </summary>
    Private ReadOnly m_Database As String = Path.Combine(Application.StartupPath, "vocaboli.mdb")
    Private ReadOnly m_Form As Form1
    Private ReadOnly m_DialogAnswerer As New Timer With {.Interval = 100}
    Private m_Answer As String = ""
    Private m_DialogsAnswered As Integer

    Public Sub New()
        ' Overwriting the copy undoes words and use counts that an earlier test stored.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "vocaboli.mdb"), m_Database, True)
        ' Under Xvfb nothing would close a MsgBox or an InputBox: this types m_Answer into any that
        ' opens and presses its OK.
        AddHandler m_DialogAnswerer.Tick,
            Sub()
                ' The newest open form is the dialog, if there is one; when only Form1 is open,
                ' the tick does nothing.
                Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                If TypeOf dialog Is Form1 Then Return
                For Each box As TextBox In dialog.Controls.OfType(Of TextBox)()
                    box.Text = m_Answer
                Next
                ' A WinForms timer keeps ticking while a modal dialog pumps messages, which is how
                ' this tick reaches a dialog that is blocking the test's call.
                CType(dialog.AcceptButton, Button).PerformClick()
                m_DialogsAnswered += 1
            End Sub
        m_DialogAnswerer.Start()
        m_Form = New Form1()
        m_Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_DialogAnswerer.Dispose()
        m_Form.Dispose()
    End Sub

    Private Sub Press(ByVal digits As String)
        For Each digit As Char In digits
            ' Each digit key is found by its name, Button plus the digit, searching nested
            ' containers too.
            CType(m_Form.Controls.Find("Button" & digit, True)(0), Button).PerformClick()
        Next
    End Sub

    Private Function Listed() As String()
        Return m_Form.ListWords.Items.Cast(Of String)().ToArray()
    End Function

    ''' <summary>
    ''' Reads VocNuRip straight from the file, bypassing the form, to check the use count it stored.
    ''' </summary>
    Private Function Uses(ByVal word As String) As Long
        Using conn As New SqliteConnection("Data Source=" & m_Database)
            conn.Open()
            Dim cmd As New SqliteCommand("Select VocNuRip From WORDS Where VocDeVoc = @word", conn)
            cmd.Parameters.AddWithValue("@word", word)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub Del_EmptiesTheText()
        Assert.Equal("T9 NET", m_Form.Text)
        m_Form.TextBox1.Text = "casa "
        m_Form.TASTOCANCTEXT.PerformClick()
        Assert.Equal("", m_Form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Keys_ListTheWordOfTheirDigitsFirstThenWordsOneLetterLonger()
        Press("2272")
        Assert.Equal("T9 NET 2272", m_Form.Text)
        ' Only the first item's position is checked; the longer words are sorted because their
        ' order among themselves is not asserted.
        Assert.Equal({"casa", "barba", "barca"}, Listed().Take(1).Concat(Listed().Skip(1).OrderBy(Function(w) w)))
        Assert.Equal(0, m_Form.ListWords.SelectedIndex)
    End Sub

    <Fact>
    Public Sub Canc_TakesBackADigitAndWithNoneLeftKeepsTheList()
        Press("22722")
        m_Form.ButtonBack.PerformClick()
        Assert.Equal("T9 NET 2272", m_Form.Text)
        Assert.Equal("casa", Listed()(0))
        ' Four clicks remove the remaining digits of 2272, and the fifth finds none left; the list
        ' shown for the last digit, 2, stays.
        For i = 1 To 5
            m_Form.ButtonBack.PerformClick()
        Next
        Assert.Equal("T9 NET ", m_Form.Text)
        Assert.Equal({"a"}, Listed())
    End Sub

    <Fact>
    Public Sub Spazio_WritesTheWordAndCountsItsUse_AndWithNoWordKeepsTheDigits()
        Press("2272")
        m_Form.ButtonSpace.PerformClick()
        Assert.Equal("casa ", m_Form.TextBox1.Text)
        Assert.Equal(1, Uses("casa"))
        Assert.Empty(Listed())
        Assert.Equal("T9 NET ", m_Form.Text)

        ' No word is listed for 9, so Space opens one dialog and leaves the digits, as pressing 2
        ' next shows with 92.
        Press("9")
        m_Form.ButtonSpace.PerformClick()
        Assert.Equal(1, m_DialogsAnswered)
        Press("2")
        Assert.Equal("T9 NET 92", m_Form.Text)
        Assert.Equal("casa ", m_Form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub ClickOnAWord_WritesItAndCountsItsUse_SoItIsListedFirst()
        Press("22722")
        m_Form.ListWords.SelectedItem = "barca"
        ' ListBox has no PerformClick, so its protected OnClick is invoked by reflection to raise
        ' Click.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m_Form.ListWords, {EventArgs.Empty})
        Assert.Equal("barca ", m_Form.TextBox1.Text)
        Assert.Equal("T9 NET ", m_Form.Text)
        Assert.Equal(1, Uses("barca"))
        Assert.Equal(2, Listed().Length)
        Press("22722")
        ' barca now has one use and barba none, so barca comes first.
        Assert.Equal({"barca", "barba"}, Listed())
    End Sub

    <Fact>
    Public Sub Add_StoresANewWordThatItsDigitsThenList_AndReportsAWordAlreadyThere()
        m_Answer = "gatto"
        m_Form.TastoAddWord.PerformClick()
        Press("42886")
        Assert.Equal({"gatto"}, Listed())
        ' A word just added starts with zero uses.
        Assert.Equal(0, Uses("gatto"))

        m_Answer = "Casa"
        m_Form.TastoAddWord.PerformClick()
        ' Casa matches the existing casa regardless of case, so the InputBox and a second dialog
        ' bring the count from 1 to 3.
        Assert.Equal(3, m_DialogsAnswered)
        m_Answer = "topo"
        m_Form.TastoAddWord.PerformClick()
        Assert.Equal(4, m_DialogsAnswered)
    End Sub

    <Fact>
    Public Sub Parla_SpeaksTheTextInAnItalianMaleVoice()
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim espeak As String = Path.Combine(folder, "espeak-ng")
        ' A fake espeak-ng script records its arguments and the text read from stdin.
        File.WriteAllText(espeak, "#!/bin/sh" & vbLf & "echo ""$@"" > """ & folder & "/args""; cat > """ & folder & "/text""" & vbLf)
        Process.Start("chmod", "+x " & espeak).WaitForExit()
        Dim pathBefore As String = Environment.GetEnvironmentVariable("PATH")
        ' Putting the folder first on PATH makes Process.Start run the fake script.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & pathBefore)
        Try
            m_Form.TextBox1.Text = "ciao casa "
            m_Form.ButtonSpeak.PerformClick()
        Finally
            ' PATH is restored even if the click throws, so later tests find the real program.
            Environment.SetEnvironmentVariable("PATH", pathBefore)
        End Try
        ' Speak waits for the process to exit, so both files are complete by now.
        Assert.Equal("ciao casa ", File.ReadAllText(Path.Combine(folder, "text")))
        Assert.Contains("-v it+m1", File.ReadAllText(Path.Combine(folder, "args")))
    End Sub
End Class
