''' <summary>
''' A borderless window that is dragged by PictureBox1 and closed by PictureBox5. aktfinderbox shows
''' Finderbox alphabetically through the list box's own Sorted property, or in entry order when Zeit
''' is checked, restoring the Eintragsfolge snapshot. It runs on load and on every Zeit or Alphabet
''' change.
''' </summary>
Public Class Finder
    '--------------------------------------
    ' Move Borderless Window
    '--------------------------------------
    Public Const WM_NCLBUTTONDOWN As Integer = &HA1
    Public Const HT_CAPTION As Integer = &H2

    Private Declare Function SendMessage Lib "user32.dll" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer,
                                        ByVal lParam As Integer) As Integer
    Private Declare Function ReleaseCapture Lib "user32.dll" () As Integer

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
    End Sub
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = MouseButtons.Left Then
            ' The picture box holds the mouse capture after the press, and releasing it lets the
            ' next message start the drag.
            ReleaseCapture()
            ' The press is reported as a click on the caption, so Windows runs its own move loop
            ' and the form follows the mouse.
            SendMessage(Handle.ToInt32(), WM_NCLBUTTONDOWN, HT_CAPTION, 0)
        End If

    End Sub
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs)

    End Sub
    '--------------------------------------
    ' Move Borderless Window
    '--------------------------------------
    Private Sub PictureBox5_Click_1(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Me.Close()
    End Sub
    Private Sub Finder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call aktfinderbox()
    End Sub
    '-------------------Finder-----------------------------
    ' The list in entry order, kept while it is sorted alphabetically.
    Private Eintragsfolge As Object()
    Public Sub aktfinderbox()
        ' An empty list gets a placeholder line, which is then ordered and saved like any entry.
        If Finderbox.Items.Count = 0 Then
            Finderbox.Items.Add("Keine ergebnisse gefunden!")
        End If
        If Zeit.Checked = True Then
            If Finderbox.Sorted = True Then
                ' Turning Sorted off keeps the sorted order, so the entry order is put back.
                Finderbox.Sorted = False
                Finderbox.Items.Clear()
                Finderbox.Items.AddRange(Eintragsfolge)
            End If
        Else
            ' The snapshot is taken only on the switch to sorted, so later calls cannot overwrite
            ' it with sorted order: items C, A, B are saved as C, A, B, shown as A, B, C, then
            ' restored as C, A, B.
            If Finderbox.Sorted = False Then Eintragsfolge = Finderbox.Items.Cast(Of Object).ToArray()
            Finderbox.Sorted = True
        End If
    End Sub
    Private Sub Zeit_CheckedChanged(sender As Object, e As EventArgs) Handles Zeit.CheckedChanged
        Call aktfinderbox()
    End Sub
    ''' <summary>
    ''' Both handlers call the same method, which reads the current state, so an immediate second
    ''' call changes nothing.
    ''' </summary>
    Private Sub Alphabet_CheckedChanged(sender As Object, e As EventArgs) Handles Alphabet.CheckedChanged
        Call aktfinderbox()
    End Sub
    '-----------------End Finder---------------------------
End Class
