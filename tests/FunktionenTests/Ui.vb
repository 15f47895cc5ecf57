Imports System.Drawing
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

' The forms share default instances and live on one thread, so every test runs its steps there.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Ui

    Private Bote As Control
    Private Antwortet As Boolean

    ''' <summary>
    ''' Runs the steps on the one thread that owns all forms, inside the message loop that
    ''' Application.Run keeps there as in the program, and rethrows a failure.
    ''' </summary>
    Public Sub Run(ByVal Schritte As Action)
        SyncLock GetType(Ui)
            If Bote Is Nothing Then
                Using Bereit As New ManualResetEventSlim()
                    Dim Faden As New Thread(Sub()
                                                ' As the program's own start (My.Application) does.
                                                Application.EnableVisualStyles()
                                                ' The pointer rests in a corner, so that no tooltip covers a drawing.
                                                Cursor.Position = New Point(Screen.PrimaryScreen.Bounds.Right - 1, Screen.PrimaryScreen.Bounds.Bottom - 1)
                                                Bote = New Control()
                                                Bote.CreateControl()
                                                Bereit.Set()
                                                Application.Run()
                                            End Sub)
                    Faden.IsBackground = True
                    Faden.SetApartmentState(ApartmentState.STA)
                    Faden.Start()
                    Bereit.Wait()
                    ' When the run unloads the tests, the forms close and the loop ends first, so that no paint is cut off midway.
                    AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                                         Bote.BeginInvoke(New Action(Sub()
                                                                                                         For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                                                                             f.Close()
                                                                                                         Next
                                                                                                         Application.ExitThread()
                                                                                                     End Sub))
                                                                         Faden.Join(TimeSpan.FromSeconds(10))
                                                                     End Sub
                End Using
            End If
        End SyncLock
        Dim Fehler As Exception = Nothing
        Dim Unerwartet As String = Nothing
        Using Fertig As New ManualResetEventSlim()
            Bote.BeginInvoke(New Action(Sub()
                                  ' A dialog that no step answers is closed after a while, and the test fails.
                                  Dim Wache As New System.Windows.Forms.Timer With {.Interval = 5000}
                                  AddHandler Wache.Tick, Sub()
                                                             If Antwortet Then Exit Sub
                                                             Dim d = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                                             If d Is Nothing Then Exit Sub
                                                             Unerwartet = String.Join("|", Beschriftungen(d))
                                                             d.DialogResult = DialogResult.Cancel
                                                         End Sub
                                  Wache.Start()
                                  Try
                                      Schritte()
                                  Catch ex As Exception
                                      Fehler = ex
                                  Finally
                                      Wache.Dispose()
                                      Fertig.Set()
                                  End Try
                              End Sub))
            ' A step that never ends fails the test instead of holding up the run.
            If Not Fertig.Wait(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("Der Schritt endet nicht.")
        End Using
        If Fehler IsNot Nothing Then Throw New Exception(Fehler.Message, Fehler)
        If Unerwartet IsNot Nothing Then Throw New Exception("Unerwartetes Fenster: " & Unerwartet)
    End Sub

    Public ReadOnly Property Forms As Funktionen.My.MyProject.MyForms
        Get
            Return Funktionen.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>A file beside the program.</summary>
    Public Function ImProgrammordner(ByVal Name As String) As String
        Return System.IO.Path.Combine(System.IO.Path.GetDirectoryName(GetType(Funktionen.frmStart).Assembly.Location), Name)
    End Function

    ''' <summary>Lets the message loop carry out pending paints, timers and clicks.</summary>
    Public Sub Pump(Optional ByVal ms As Integer = 300)
        Dim bis = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While DateTime.Now < bis
    End Sub

    ''' <summary>Shows a fresh default instance of the form, in front and at the top left.</summary>
    Public Function Oeffnen(Of T As Form)(ByVal Hole As Func(Of T)) As T
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not TypeOf f Is Funktionen.frmStart Then f.Close()
        Next
        Pump(100)
        Dim frm As T = Hole()
        frm.StartPosition = FormStartPosition.Manual
        frm.Location = New Point(0, 0)
        frm.Show()
        frm.Activate()
        Pump(1200)
        Return frm
    End Function

    ''' <summary>Raises a protected On... event method of a control, as a user's action would.</summary>
    Public Sub Ausloesen(ByVal c As Control, ByVal Ereignis As String, ByVal e As EventArgs)
        c.GetType().GetMethod("On" & Ereignis, BindingFlags.Instance Or BindingFlags.NonPublic,
                              Nothing, New Type() {e.GetType()}, Nothing).Invoke(c, New Object() {e})
    End Sub

    Public Sub Klick(ByVal c As Control)
        Ausloesen(c, "Click", EventArgs.Empty)
        Pump(100)
    End Sub

    Public Sub Doppelklick(ByVal c As Control)
        Ausloesen(c, "DoubleClick", EventArgs.Empty)
        Pump(50)
    End Sub

    Public Sub Maus(ByVal c As Control, ByVal Taste As MouseButtons, ByVal x As Integer, ByVal y As Integer)
        Ausloesen(c, "MouseDown", New MouseEventArgs(Taste, 1, x, y, 0))
        Pump(300)
    End Sub

    Public Sub Taste(ByVal c As Control, ByVal Zeichen As Char)
        Ausloesen(c, "KeyPress", New KeyPressEventArgs(Zeichen))
        Pump(50)
    End Sub

    ''' <summary>Reads what the screen shows in the top left square of the control, the drawing area.</summary>
    Public Function Bild(ByVal c As Control, ByVal Seite As Integer) As Bitmap
        Pump(300)
        Dim b As New Bitmap(Seite, Seite)
        Using g = Graphics.FromImage(b)
            g.CopyFromScreen(c.PointToScreen(Point.Empty), Point.Empty, b.Size)
        End Using
        Return b
    End Function

    ''' <summary>Pixel of the point (x, y) at the form's current ranges (txtIX1 .. txtIY2) on a square of X0max.</summary>
    Public Function Pixel(ByVal f As Form, ByVal X0max As Integer, ByVal x As Double, ByVal y As Double) As Point
        Dim w = Function(n As String) CDbl(f.Controls.Find(n, True)(0).Text)
        Return New Point(CInt((x - w("txtIX1")) / (w("txtIX2") - w("txtIX1")) * X0max), CInt((w("txtIY2") - y) / (w("txtIY2") - w("txtIY1")) * X0max))
    End Function

    Public Function Um(ByVal p As Point) As Rectangle
        Return New Rectangle(p.X - 4, p.Y - 4, 9, 9)
    End Function

    ''' <summary>Counts the pixels of the colour inside a rectangle of the picture.</summary>
    Public Function Zaehle(ByVal b As Bitmap, ByVal Farbe As Color, ByVal r As Rectangle) As Integer
        Dim n = 0
        For x = Math.Max(r.Left, 0) To Math.Min(r.Right, b.Width) - 1
            For y = Math.Max(r.Top, 0) To Math.Min(r.Bottom, b.Height) - 1
                If b.GetPixel(x, y).ToArgb() = Farbe.ToArgb() Then n += 1
            Next
        Next
        Return n
    End Function

    Public Function Zaehle(ByVal b As Bitmap, ByVal Farbe As Color) As Integer
        Return Zaehle(b, Farbe, New Rectangle(0, 0, b.Width, b.Height))
    End Function

    ''' <summary>
    ''' Answers each modal dialog (message box, input box, colour dialog) while the action runs:
    ''' Antwort gets the dialog's form and closes it. Returns the texts that the dialogs showed.
    ''' </summary>
    Public Function Dialog(ByVal Aktion As Action, ByVal Antwort As Action(Of Form)) As String
        Dim Texte As String = Nothing
        Dim Vorher = Application.OpenForms.Cast(Of Form)().ToList()
        Dim t As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim d = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not Vorher.Contains(f) AndAlso f.Modal)
                               If d Is Nothing Then Exit Sub
                               Texte &= d.Text & "|" & String.Join("|", Beschriftungen(d)) & "|"
                               Antwort(d)
                           End Sub
        t.Start()
        Antwortet = True
        Try
            Aktion()
        Finally
            Antwortet = False
            t.Stop()
        End Try
        Pump(100)
        Assert.NotNull(Texte)
        Return Texte
    End Function

    Private Iterator Function Beschriftungen(ByVal d As Form) As IEnumerable(Of String)
        For Each c As Control In d.Controls
            Yield c.Text
        Next
        Dim t = d.GetType()
        While t IsNot GetType(Form)
            For Each f In t.GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
                If f.FieldType Is GetType(String) Then Yield CStr(f.GetValue(d))
            Next
            t = t.BaseType
        End While
    End Function

    Public Sub Ok(ByVal d As Form)
        d.DialogResult = DialogResult.OK
    End Sub

    Public Sub Abbrechen(ByVal d As Form)
        d.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>Answers the colour dialog with the colour c, as a user who picks it and presses OK.</summary>
    Public Function Farbe(ByVal Auswahl As ColorDialog, ByVal c As Color) As Action(Of Form)
        Return Sub(d)
                   Auswahl.Color = c
                   Ok(d)
               End Sub
    End Function

    ''' <summary>Each button opens the help window, and its PDF lies in the program folder.</summary>
    Public Sub HilfeOeffnet(ByVal Hilfe As Func(Of Form), ByVal Pdf As String, ByVal ParamArray Tasten As Control())
        For Each b In Tasten
            Klick(b)
            Assert.True(Hilfe.Invoke().Visible, b.Name)
            Hilfe.Invoke().Close()
        Next
        Assert.True(System.IO.File.Exists(ImProgrammordner(Pdf)))
    End Sub

    ''' <summary>
    ''' Starts the module as a new user would, without its stored-functions file: the forms are
    ''' closed, the file and the list it was read into are emptied, and the module opens again.
    ''' </summary>
    Public Function OhneDatei(Of T As Form)(ByVal Name As String, ByVal Liste As Array, ByVal Oeffne As Func(Of T)) As T
        Oeffne.Invoke().Close()
        System.IO.File.Delete(ImProgrammordner(Name))
        Array.Clear(Liste, 0, Liste.Length)
        Return Oeffne.Invoke()
    End Function

    ''' <summary>
    ''' Double-click on txtF moves the formula into the field whose radio button is checked,
    ''' double-click on the field moves it back, and the field's C clears it.
    ''' </summary>
    Public Sub DoppelklickUndC(ByVal txtF As TextBox, ByVal Wahl As RadioButton, ByVal Feld As TextBox, ByVal C As Control, ByVal Formel As String)
        Wahl.Checked = True
        txtF.Text = Formel
        Doppelklick(txtF)
        Assert.Equal(Formel, Feld.Text)
        txtF.Text = ""
        Doppelklick(Feld)
        Assert.Equal(Formel, txtF.Text)
        Klick(C)
        Assert.Equal("", Feld.Text)
    End Sub

    ''' <summary>
    ''' Y-Abst. refuses letters, and after them, after Def.Bereich left is emptied and filled again,
    ''' and after R, a new Def.Bereich right (-10 .. 20) moves the y-axis to a third of the drawing.
    ''' </summary>
    Public Sub BereichNachYAbst(ByVal f As Form, ByVal X0max As Integer, ByVal Achse As Color)
        Dim Feld = Function(n As String) f.Controls.Find(n, True)(0)
        For Each z In "xa"
            Dim e As New KeyPressEventArgs(z)
            Ausloesen(Feld("txtYA"), "KeyPress", e)
            Assert.Equal(Chr(0), e.KeyChar)
        Next
        Feld("txtIX1").Text = ""
        Feld("txtIX1").Text = "-10"
        For Each Schritt In {"Y-Abst.", "R"}
            Feld("txtIX2").Text = "20"
            Dim x = Pixel(f, X0max, 0, 0).X
            Assert.True(Zaehle(Bild(Feld("lblBG"), X0max), Achse, New Rectangle(x - 1, 0, 3, X0max)) > X0max * 1.5, "y-Achse nach " & Schritt)
            Klick(Feld("btReset"))
        Next
    End Sub

    ''' <summary>
    ''' With both ends of Def.Bereich alike (the range message answered), the plot button comes
    ''' back without drawing and hides its wait label; Def.Bereich right is then set back.
    ''' </summary>
    Public Sub GleicheEnden(ByVal f As Form, ByVal Zeichnen As Control)
        Dim Rechts = f.Controls.Find("txtIX2", True)(0)
        Dim Alt = Rechts.Text
        Dialog(Sub() Rechts.Text = f.Controls.Find("txtIX1", True)(0).Text, AddressOf Ok)
        Klick(Zeichnen)
        For Each Warten In f.Controls.Find("lblWarten", True)
            Assert.False(Warten.Visible)
        Next
        Rechts.Text = Alt
    End Sub

    ''' <summary>
    ''' A right-click at the smallest grid step is refused with a message, and one with an empty
    ''' y step does nothing; after either, a new Def.Bereich left still moves the y-axis.
    ''' </summary>
    Public Sub ZoomAmEndeUndOhneSchritt(ByVal f As Form)
        Dim Feld = Function(n As String) f.Controls.Find(n, True)(0)
        Dim Versetzt = Sub(Fall As String)
                           Feld("txtIX1").Text = "0"
                           Pump()
                           Assert.True(Funktionen.modMain.X0 = 0, Fall)
                           Klick(Feld("btReset"))
                       End Sub
        Feld("txtXA").Text = "0,000001"
        Assert.Contains("Eine weitere Vergrößerung macht keinen Sinn.", Dialog(Sub() Maus(Feld("lblBG"), MouseButtons.Right, 100, 100), AddressOf Ok))
        Feld("txtXA").Text = "1"
        Versetzt("kleinster Schritt")
        Feld("txtYA").Text = ""
        Maus(Feld("lblBG"), MouseButtons.Right, 100, 100)
        Feld("txtYA").Text = "1"
        Versetzt("leerer Schritt")
    End Sub

    ''' <summary>
    ''' Where the stored-functions file cannot be written (a folder stands in its place), storing
    ''' says so. Then the folder goes and the list is emptied, so that the module starts afresh.
    ''' </summary>
    Public Sub SpeichernScheitert(ByVal Name As String, ByVal Liste As Array, ByVal Speichern As Control)
        Dim Datei = ImProgrammordner(Name)
        System.IO.File.Delete(Datei)
        System.IO.Directory.CreateDirectory(Datei)
        Speichern.FindForm().Controls.Find("txtF", True)(0).Text = "(X)"
        Try
            Assert.Contains("Fehler beim Speichern der Funktionen", Dialog(Sub() Klick(Speichern), Eingabe("verloren")))
        Finally
            System.IO.Directory.Delete(Datei)
            Array.Clear(Liste, 0, Liste.Length)
        End Try
    End Sub

    ''' <summary>Types the text into the input box's field and confirms it.</summary>
    Public Function Eingabe(ByVal Text As String) As Action(Of Form)
        Return Sub(d)
                   For Each c As Control In Alle(d)
                       If TypeOf c Is TextBox Then c.Text = Text
                   Next
                   d.DialogResult = DialogResult.OK
               End Sub
    End Function

    Private Iterator Function Alle(ByVal c As Control) As IEnumerable(Of Control)
        For Each k As Control In c.Controls
            Yield k
            For Each u In Alle(k)
                Yield u
            Next
        Next
    End Function

End Module
