' Keeps a text file of three-field entries (a name, an Essensart value and a Kochzeit value) and
' lets the user either append a new entry or list the names that match chosen values. The two
' check boxes set the mode through changeaction, and Button12_Click reads the resulting button
' text to pick a path. One path validates and then calls Listeintragen, and the other calls
' finden, which filters each line through eintragenwithcheck into Finder's list. Combo boxes and
' the name box show placeholder words that are cleared on click and restored by Textreset. The
' file path lives in My.Settings.Pfad, which is defaulted on load and can be replaced through
' PictureBox7.
Imports System.Runtime.InteropServices.Marshal
Imports System.IO

Public Class Form1


    '<-------------------------------------------------------------->

    'Declare Functions

    Private Declare Function ReleaseCapture Lib "user32.dll" () As Integer
    Private Declare Function SendMessage Lib "user32.dll" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer


    ''' <summary>
    ''' WM_NCLBUTTONDOWN with HT_CAPTION makes Windows treat a click as a press on the title bar,
    ''' which starts its own window-move drag for this borderless form.
    ''' </summary>
    Public Const WM_NCLBUTTONDOWN = &HA1
    Public Const HT_CAPTION As Integer = &H2

    '<-------------------------------------------------------------->

    'Form verschieben

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The press on the PictureBox captures the mouse. Capture is released first so that
            ' the caption click sent next can start the system move loop.
            ReleaseCapture()
            SendMessage(Handle.ToInt32(), WM_NCLBUTTONDOWN, HT_CAPTION, Nothing)

        End If
    End Sub

    '<-------------------------------------------------------------->

    'change mode
    Sub changeaction()

        ' Only Eintragencheck is read, so both check-box handlers lead to the same result. Entry
        ' mode shows Panel5 and labels the button "Eintragen". Button12_Click chooses its action
        ' from the text ending in "Finden", so these labels act as the mode flag.
        If Eintragencheck.Checked = True Then
            Panel5.Visible = True
            Button12.Text = "        Eintragen"
        Else
            Panel5.Visible = False
            Button12.Text = "     Finden"
        End If

    End Sub

    '<-------------------------------------------------------------->

    ' checkboxen
    Private Sub Suchencheck_CheckedChanged(sender As Object, e As EventArgs) Handles Suchencheck.CheckedChanged
        changeaction()
    End Sub

    '<-------------------------------------------------------------->
    Private Sub Eintragencheck_CheckedChanged(sender As Object, e As EventArgs) Handles Eintragencheck.CheckedChanged
        changeaction()
    End Sub

    '<-------------------------------------------------------------->

    ' Textbox Resets
    Private Sub Kochzeitcb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Kochzeitcb.SelectedIndexChanged
        ' The placeholder word is cleared when the user opens or picks from the box, so it is not
        ' kept as a real value.
        If Kochzeitcb.Text = "Kochzeit" Then
            Kochzeitcb.Text = ""
        End If
    End Sub

    Private Sub Kochzeitcb_Click(sender As Object, e As EventArgs) Handles Kochzeitcb.Click
        If Kochzeitcb.Text = "Kochzeit" Then
            Kochzeitcb.Text = ""
        End If
    End Sub

    '<-------------------------------------------------------------->

    Private Sub Essensartcb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Essensartcb.SelectedIndexChanged
        If Essensartcb.Text = "Essensart" Then
            Essensartcb.Text = ""
        End If
    End Sub

    Private Sub Essensartcb_Click(sender As Object, e As EventArgs) Handles Essensartcb.Click
        If Essensartcb.Text = "Essensart" Then
            Essensartcb.Text = ""
        End If
    End Sub

    '<-------------------------------------------------------------->

    Private Sub Namebox_Click(sender As Object, e As EventArgs) Handles Namebox.Click
        If Namebox.Text = "Name" Then
            Namebox.Text = ""
        End If
    End Sub

    '<-------------------------------------------------------------->

    Sub Textreset()

        ' Each empty field gets its placeholder word back. The validators and eintragenwithcheck
        ' treat that word the same as an empty field.
        If Namebox.Text = "" Then
            Namebox.Text = "Name"
        End If

        If Essensartcb.Text = "" Then
            Essensartcb.Text = "Essensart"
        End If

        If Kochzeitcb.Text = "" Then
            Kochzeitcb.Text = "Kochzeit"
        End If

    End Sub

    '<-------------------------------------------------------------->
    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint


    End Sub
    Private Sub Panel2_MouseEnter(sender As Object, e As EventArgs) Handles Panel2.MouseEnter
        Textreset()
    End Sub

    '<-------------------------------------------------------------->

    'Exit Button

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        End
    End Sub

    '<-------------------------------------------------------------->

    'Listen eintragen

    Sub Listeintragen()
        Try
            Dim Neueliste As String

            ' The folder of the stored path is created if it is missing. File.AppendText then
            ' creates the file itself when needed.
            If Not Directory.Exists(Path.GetDirectoryName(My.Settings.Pfad)) Then
                MkDir(Path.GetDirectoryName(My.Settings.Pfad))

            End If

            ' Fields are joined with '~', so name "Suppe", type "X" and time "20" are written as
            ' the line "Suppe~X~20".
            Neueliste = Namebox.Text & "~" & Essensartcb.Text & "~" & Kochzeitcb.Text

            Using datei As StreamWriter = File.AppendText(My.Settings.Pfad)
                datei.WriteLine(Neueliste)
            End Using

            MsgBox("Eintragen erfolgreich", MsgBoxStyle.Information, "Erfolg")
        Catch ex As Exception
            MsgBox("Fehler beim eintragen: " & ex.Message, MsgBoxStyle.Critical, "Fehler")
        End Try
    End Sub
    '<-------------------------------------------------------------->

    'Form loads after
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' For a String, comparing with Nothing is also true for "", so an empty setting gets the
        ' default path as well.
        If My.Settings.Pfad = Nothing Then
            My.Settings.Pfad = "C:/MyEssenFinder/data.txt"
        End If

    End Sub

    '<-------------------------------------------------------------->
    'List durchsuchen

    Sub finden(ByVal Essensart As String, ByVal kochzeit As String)
        Try
            ' The list is cleared before reading, so repeated searches do not pile up results. It is
            ' filled in entry order and sorted afterwards by aktfinderbox.
            Finder.Finderbox.Sorted = False
            Finder.Finderbox.Items.Clear()
            Using reader As StreamReader = File.OpenText(My.Settings.Pfad)
                ' Peek returns -1 at the end of the stream, which ends the loop after the last
                ' line.
                While reader.Peek() >= 0

                    ' Each record is name~type~time. A line with fewer than three fields throws,
                    ' which ends the search with an error message. No field may contain '~'.
                    Dim felder = reader.ReadLine().Split("~"c)

                    Dim Essensartauslesen = felder(1)
                    Dim kochzeitauslesen = felder(2)
                    Dim nameauslesen = felder(0)


                    ' Only the name of a matching record is added to Finder's list, and
                    ' eintragenwithcheck decides what matches.
                    eintragenwithcheck(Essensart, kochzeit, Essensartauslesen, kochzeitauslesen, nameauslesen)
                End While
            End Using
            Finder.aktfinderbox()
            Finder.Show()
        Catch ex As Exception
            MsgBox("Fehler beim suchen: " & ex.Message, MsgBoxStyle.Critical, "Fehler")
        End Try
    End Sub

    ''' <summary>
    ''' A filter left empty or showing its placeholder matches every record. Any other filter must
    ''' equal the stored field exactly, or the method returns before adding. For example, with
    ''' filters "Essensart" and "30", the record "A~X~30" is added and "B~X~45" is skipped.
    ''' </summary>
    Sub eintragenwithcheck(ByVal Essensart As String, ByVal kochzeit As String, ByVal Essensartauslesen As String, ByVal kochzeitauslesen As String, ByVal nameauslesen As String)

        If Essensart = "Essensart" Or Essensart = "" Then
        Else
            If Essensart <> Nothing And Essensartauslesen <> Essensart Then
                Exit Sub
            End If
        End If

        If kochzeit = "Kochzeit" Or kochzeit = "" Then
        Else
            If kochzeit <> Nothing And kochzeitauslesen <> kochzeit Then
                Exit Sub
            End If
        End If

        Finder.Finderbox.Items.Add(nameauslesen)


    End Sub

    'List durchsuchen

    '<-------------------------------------------------------------->

    Function checkeintraghide()

        ' Returns True only when both combo boxes hold real values. A name is demanded as well
        ' while Panel5 is visible, which changeaction sets in entry mode.
        If Essensartcb.Text = "Essensart" Then
            Return False
        ElseIf Essensartcb.Text = "" Then
            Return False
        ElseIf Kochzeitcb.Text = "Kochzeit" Then
            Return False
        ElseIf Kochzeitcb.Text = "" Then
            Return False
        ElseIf Namebox.Text = "" And Panel5.Visible = True Then
            Return False
        ElseIf Namebox.Text = "Name" And Panel5.Visible = True Then
            Return False
        Else
            Return True
        End If
    End Function

    Function checkhide()

        ' Searching does not need a name. The name check applies only while Panel5 is visible, so
        ' in search mode this passes.
        If Namebox.Text = "" And Panel5.Visible = True Then
            Return False
        ElseIf Namebox.Text = "Name" And Panel5.Visible = True Then
            Return False

        Else
            Return True
        End If
    End Function

    '<-------------------------------------------------------------->

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' The pattern matches the padded label "     Finden", so any other label, such as "
        ' Eintragen", takes the entry branch.
        If Button12.Text Like "*Finden" Then
            If checkhide() = False Then
                MsgBox("Bitte gebe einen namen ein!", MsgBoxStyle.Exclamation, "Felder fehlen")
            Else
                finden(Essensartcb.Text, Kochzeitcb.Text)
            End If
        Else
            If checkeintraghide() = False Then
                MsgBox("Bitte fülle alle Felder aus!", MsgBoxStyle.Exclamation, "Felder fehlen")
            Else
                Listeintragen()
            End If

        End If



    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        Dim Pfad As String
        Pfad = InputBox("Gib einen Pfad an:")

        ' InputBox returns "" both when cancelled and when nothing was typed, so both cases leave
        ' the path unchanged.
        If Pfad = "" Then
            Exit Sub
        End If

        ' The entered text is treated as a folder: "D:/Daten" becomes "D:/Daten/Data.txt", and
        ' later reads and writes use that file.
        My.Settings.Pfad = Pfad & "/Data.txt"

        MsgBox("Pfad wurde geändert", MsgBoxStyle.Information, "Pfad geändert")

    End Sub

    '<-------------------------------------------------------------->

End Class
