Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

' Runs every test on one thread that holds all windows, as the program has only one, and gives
' each test a data file in a new temporary folder.
Friend Module Ui

    Private ReadOnly arbeiten As New BlockingCollection(Of Action)
    Private ReadOnly faden As Thread = Starten()

    Private Function Starten() As Thread
        Dim t As New Thread(Sub()
                                For Each arbeit In arbeiten.GetConsumingEnumerable()
                                    arbeit()
                                Next
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Sub Ausfuehren(test As Action(Of String))
        Dim fehler As ExceptionDispatchInfo = Nothing
        Using fertig As New ManualResetEventSlim()
            arbeiten.Add(Sub()
                             Dim ordner = Path.Combine(Path.GetTempPath(), "EssenFinder.Tests", Guid.NewGuid().ToString())
                             ' The settings that My.Application saves go to the temporary folder, never the user's.
                             Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(ordner, "settings"))
                             Global.EssenFinder.My.Settings.Pfad = Path.Combine(ordner, "Essen", "data.txt")
                             Try
                                 test(Global.EssenFinder.My.Settings.Pfad)
                             Catch ex As Exception
                                 fehler = ExceptionDispatchInfo.Capture(ex)
                             Finally
                                 For Each fenster In Application.OpenForms.Cast(Of Form).ToList()
                                     fenster.Dispose()
                                 Next
                                 fertig.Set()
                             End Try
                         End Sub)
            fertig.Wait()
        End Using
        fehler?.Throw()
    End Sub

    Function Hauptfenster() As Form1
        Hauptfenster = New Form1()
        Hauptfenster.Show()
    End Function

    Function Ergebnisse() As Finder
        Return Global.EssenFinder.My.MyProject.Forms.Finder
    End Function

    Function Eintraege(liste As ListBox) As String()
        Return liste.Items.Cast(Of String).ToArray()
    End Function

    ' Raises a control's event as a user's click or mouse press would.
    Sub Ausloesen(ziel As Control, ereignis As String, Optional e As EventArgs = Nothing)
        GetType(Control).GetMethod("On" & ereignis, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ziel, {If(e, EventArgs.Empty)})
    End Sub

End Module

' Answers the modal boxes the program opens: notes each caption, types the next answer into an
' input box and presses the box's OK button.
Friend Class Dialoge
    Implements IDisposable

    Public ReadOnly Titel As New List(Of String)
    Private ReadOnly antworten As Queue(Of String)
    Private WithEvents Uhr As New Windows.Forms.Timer With {.Interval = 100, .Enabled = True}

    Sub New(ParamArray antworten As String())
        Me.antworten = New Queue(Of String)(antworten)
    End Sub

    Private Sub Uhr_Tick(sender As Object, e As EventArgs) Handles Uhr.Tick
        For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
            Titel.Add(box.Text)
            For Each eingabe In box.Controls.OfType(Of TextBox)
                eingabe.Text = antworten.Dequeue()
            Next
            box.AcceptButton.PerformClick()
        Next
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Uhr.Dispose()
    End Sub

End Class
