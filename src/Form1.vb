' Implements T9-style predictive typing over a word table in an Access database. Each digit button
' appends its digit to m_NumericString, and findWord turns those digits into a query for words
' whose letters match the keys position by position. The matches fill ListWords. Choosing a word
' by clicking it or pressing the space button appends it to TextBox1, clears the digits and raises
' the word's usage count, which ranks it higher in later lookups. The form title echoes the
' pending digits.
Imports System.Data.OleDb
Imports System.IO.Path
Imports System.Speech.Synthesis

Public Class Form1
    Private m_NumericString As String
    ''' <summary>
    ''' The index is the key digit. Element 0 is never filled, and the digit buttons only produce 1
    ''' to 9, so findWord never reads it.
    ''' </summary>
    Private CharKey(9) As String
    Private m_conn As OleDbConnection

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error GoTo err_
        ' Only the connection object is created here, pointing at vocaboli.mdb beside the
        ' executable; each database method opens and closes it around its own work.
        m_conn = New OleDbConnection("Provider= Microsoft.jet.oledb.4.0;Data Source=" & Combine(Application.StartupPath, "vocaboli.mdb"))
        CharKey(1) = ".?,()" & """" & "!"
        CharKey(2) = "ABCà"
        CharKey(3) = "DEFèé"
        CharKey(4) = "GHIì"
        CharKey(5) = "JKL"
        CharKey(6) = "MNOò"
        CharKey(7) = "PQRS"
        CharKey(8) = "TUVù"
        CharKey(9) = "WXYZ"
        Exit Sub
err_:   MsgBox("Errore Form1_Load :" & Err.Description)
        Exit Sub
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles _
        Button9.Click, Button8.Click, Button7.Click, Button6.Click, Button5.Click, _
        Button4.Click, Button3.Click, Button2.Click, Button1.Click
        On Error GoTo err_
        ' The digit comes from the clicked button's name, so Button7 gives "7"; each handled
        ' button must be named Button followed by its digit.
        m_NumericString &= Replace(sender.name, "Button", "", , , vbTextCompare)
        flStringRefresh()
        findWord()
        Exit Sub
err_:   MsgBox("Errore Button1_Click:" & Err.Description)
        Exit Sub
    End Sub

    Private Sub ButtonSpace_Click(sender As Object, e As EventArgs) Handles ButtonSpace.Click
        On Error GoTo err_
        TextBox1.Text &= ListWords.SelectedItem.ToString & " "
        ' The digits are cleared once the word is written, so if no word is selected they stay.
        m_NumericString = ""
        UpdateWordCount(ListWords.SelectedItem.ToString)
        ListWords.Items.Clear()
        flStringRefresh()
        Exit Sub
err_:   MsgBox("Errore ButtonSpace_Click:" & Err.Description)
        Exit Sub
    End Sub

    Private Sub ButtonBack_Click(sender As Object, e As EventArgs) Handles ButtonBack.Click
        On Error GoTo err_
        If Len(m_NumericString) > 0 Then
            ' Drops the last digit and requeries. Once the string becomes empty, findWord does
            ' nothing, so the list keeps its previous words.
            m_NumericString = Mid(m_NumericString, 1, Len(m_NumericString) - 1)
            findWord()
        End If
        flStringRefresh()
        Exit Sub
err_:   MsgBox("Errore ButtonBack_Click:" & Err.Description)
        Exit Sub
    End Sub

    Public Function findWord()
        On Error GoTo err_
        If Len(m_NumericString) > 0 Then
            Dim SQL_CONTROLO As String = ""
            Dim xLenNumString As Int32 = Len(m_NumericString)
            If xLenNumString > 0 Then
                For i = 1 To xLenNumString
                    If i > 1 And i <= xLenNumString Then SQL_CONTROLO &= " AND "
                    Dim xchar As String = CharKey(Mid(m_NumericString, i, 1))
                    Dim xLenChar As Int32 = Len(xchar)
                    For j = 1 To xLenChar
                        If j = 1 Then SQL_CONTROLO &= " ( "
                        If j > 1 And j <= Len(xchar) Then SQL_CONTROLO &= " OR "
                        SQL_CONTROLO &= "mid(VocDeVoc," & i & ",1)  = '" & Mid(xchar, j, 1) & "' "
                        If j = Len(xchar) Then SQL_CONTROLO &= ") "
                    Next
                Next
                ' Keeps only words whose stored length VocNuChr equals the digit count or one
                ' more, which for 43 means two- and three-letter words. Results come shortest
                ' first, then by VocNuRip descending.
                Dim sql As String = "Select * From WORDS where " & SQL_CONTROLO & " And VocNuChr >= " & xLenNumString & " And VocNuChr <= " & xLenNumString + 1 & " order by   vocNuChr , VocNuRip desc  "
                Dim da As New OleDbDataAdapter(sql, m_conn)
                Dim dt As New DataTable()
                da.Fill(dt)
                ListWords.Items.Clear()
                For Each dr As DataRow In dt.Rows
                    ' The lower-cased text is what later gets appended to TextBox1 and passed to
                    ' UpdateWordCount.
                    ListWords.Items.Add(LCase(dr!vocDevoc))
                Next
                m_conn.Close()
            End If
            ' Preselecting the first, best-ranked word lets the space button accept it without a
            ' click.
            If ListWords.Items.Count > 0 Then ListWords.SelectedIndex = 0
        End If
        Exit Function
err_:   MsgBox("Errore findWord:" & Err.Description)
        Exit Function
    End Function

    Private Sub ListWords_Click(sender As Object, e As EventArgs) Handles ListWords.Click
        On Error GoTo err_
        TextBox1.Text &= ListWords.SelectedItem.ToString & " "
        ' Unlike the space button, this leaves the list filled until the next digit triggers
        ' findWord.
        UpdateWordCount(ListWords.SelectedItem.ToString)
        m_NumericString = ""
        flStringRefresh()
        Exit Sub
err_:   MsgBox("Errore ListWords_Click:" & Err.Description)
        Exit Sub
    End Sub

    Private Sub flStringRefresh()
        Me.Text = "T9 NET " & m_NumericString
    End Sub

    Private Sub UpdateWordCount(ByVal Word As String)
        On Error GoTo err_
        ' OleDb binds the ? placeholder by position to the parameter added below, not by the
        ' parameter's name.
        Dim sql As String = "Update Words Set Words.VocNuRip = [VocNuRip]+1 WHERE(((Words.VocDeVoc) = ?))"
        m_conn.Open()
        Dim CMD As New OleDbCommand(sql, m_conn)
        CMD.Parameters.AddWithValue("@VocDeVoc", Word)
        CMD.ExecuteNonQuery()
        m_conn.Close()
        Exit Sub
' Closing here keeps m_conn from staying open after a failure, since opening an already open
' connection throws.
err_:   m_conn.Close()
        MsgBox("Errore UpdateWordCount:" & Err.Description)
        Exit Sub
    End Sub

    Private Sub ButtonSpeak_Click(sender As Object, e As EventArgs) Handles ButtonSpeak.Click
        On Error GoTo err_
        Using objSpeech As New SpeechSynthesizer
            objSpeech.SelectVoiceByHints(VoiceGender.Male, VoiceAge.Senior)
            ' Speak is synchronous, so the form waits until the whole text has been read.
            objSpeech.Speak(TextBox1.Text)
        End Using
        Exit Sub
err_:   MsgBox("Errore ButtonSpeak_Click:" & Err.Description)
        Exit Sub
    End Sub

    Private Sub TastoAddWord_Click(sender As Object, e As EventArgs) Handles TastoAddWord.Click
        On Error GoTo err_
        Dim NewWord As String = InputBox("Digitare Nuova Parola", "Inserimento parole", "")
        If NewWord <> "" Then
            ' Stores the word's length in VocNuChr, the column findWord filters on. The word is
            ' passed as a parameter, while the length is an integer written into the SQL text.
            Dim sql As String = "Insert Into Words (vocdevoc, VocNuChr ) Values (?, " & Len(NewWord) & ")"
            m_conn.Open()
            Dim CMD As New OleDbCommand(sql, m_conn)
            CMD.Parameters.AddWithValue("@vocdevoc", NewWord)
            CMD.ExecuteNonQuery()
            m_conn.Close()
        End If
        Exit Sub
err_:   m_conn.Close()
        MsgBox("Errore TastoAddWord_Click:" & Err.Description)
        Exit Sub
    End Sub

    Private Sub TASTOCANCTEXT_Click(sender As Object, e As EventArgs) Handles TASTOCANCTEXT.Click
        TextBox1.Text = ""
    End Sub

End Class
