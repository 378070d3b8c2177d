Imports System.Globalization
Imports System.Reflection
Imports EasyTRSv1._0
Imports Xunit

' Drives Form1 as the program builds it, shown and through its own controls, in es-ES, the
' culture of its users. The tests run under Mono, whose message box keeps its text in msgbox_text.
Public Class Form1Tests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this constructor sets es-ES before every test,
    ''' and both the form's parsing and the expected strings such as "3,5" then use a comma as the
    ''' decimal separator.
    ''' </summary>
    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("es-ES")
    End Sub

    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        ' Showing the form creates its window, so the clicks and message boxes that follow run as
        ' they would for a user.
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Takes pairs of control name and text; an odd count fails at i + 1, and each name must belong
    ''' to a direct child of the form.
    ''' </summary>
    Private Shared Sub Fill(form As Form1, ParamArray namesAndTexts() As String)
        For i = 0 To namesAndTexts.Length - 1 Step 2
            form.Controls(namesAndTexts(i)).Text = namesAndTexts(i + 1)
        Next
    End Sub

    Private Shared Sub Calcular(form As Form1)
        CType(form.Controls("BtnCalcular"), Button).PerformClick()
    End Sub

    ' Clicks Calcular and returns the title and text of the message box that it shows, or Nothing.
    Private Shared Function CalcularAndReadMessage(form As Form1) As String()
        Dim shown As String() = Nothing
        ' The message box is modal and blocks PerformClick, but its message loop still dispatches
        ' this Windows Forms timer, which reads the box and closes it from inside.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' Any open form other than the one under test counts as the message box; ToList
                ' copies the set first because Close changes OpenForms.
                For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f IsNot form).ToList()
                    timer.Stop()
                    ' msgbox_text is private, so it is read by reflection; the box's type must
                    ' have that field.
                    shown = {box.Text, CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))}
                    box.Close()
                Next
            End Sub
        timer.Start()
        Calcular(form)
        timer.Dispose()
        Return shown
    End Function

    <Fact>
    Public Sub StartMakesForm1TheMainFormWithTheResourcesOfItsResx()
        Dim appType = GetType(Form1).Assembly.GetType("EasyTRSv1._0.My.MyApplication")
        Dim app = Activator.CreateInstance(appType)
        ' Calls the startup hook that sets MainForm, without running the application.
        appType.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim mainForm = appType.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(app)
        Using form = Assert.IsType(Of Form1)(mainForm)
            form.Show()
            Assert.Equal("EasyTRS", form.Text)
            Assert.NotNull(form.BackgroundImage)
            Assert.Equal(New Drawing.Size(16, 16), form.Icon.Size)
        End Using
    End Sub

    <Fact>
    Public Sub CalcularPutsLongitudOverVelocidadIntoEachRowsTRS()
        Using form = ShownForm()
            ' 7 / 2 gives "3,5" and 9 / 3 gives "3".
            Fill(form, "StdLong", "7", "StdVel", "2", "MMLong", "9", "MMVel", "3")
            Calcular(form)
            Assert.Equal("3,5", form.Controls("TRS1").Text)
            Assert.Equal("3", form.Controls("TRS2").Text)

            ' A zero speed divides too; a row left wholly empty is skipped and the other row computed.
            Fill(form, "StdVel", "0", "MMLong", "8", "MMVel", "2")
            Calcular(form)
            ' StdLong is still 7, and 7 divided by a Single 0 gives positive infinity rather than
            ' an error.
            Assert.Equal(Single.PositiveInfinity.ToString(), form.Controls("TRS1").Text)
            Assert.Equal("4", form.Controls("TRS2").Text)
            ' MMVel keeps its 2, so row two becomes 10 / 2 = 5.
            Fill(form, "StdLong", "", "StdVel", "", "MMLong", "10")
            Assert.Null(CalcularAndReadMessage(form))
            Assert.Equal("5", form.Controls("TRS2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptyFieldShowsFaltanDatosAndTheComputedRowKeepsItsResult()
        Using form = ShownForm()
            Fill(form, "StdLong", "7", "StdVel", "2", "MMLong", "9")
            ' MMVel is empty.
            Assert.Equal({"EasyTRSv1.1", "Faltan datos"}, CalcularAndReadMessage(form))
            Assert.Equal("3,5", form.Controls("TRS1").Text)
            Assert.Equal("", form.Controls("TRS2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ADotTypedInEachBoxArrivesAsACommaReadAsTheDecimalSeparator()
        Using form = ShownForm()
            ' OnKeyPress is Protected, so reflection invokes it to raise each box's KeyPress
            ' handlers as a keystroke would.
            Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim comma As Char
            For Each name In {"StdLong", "StdVel", "MMLong", "MMVel"}
                Dim e As New KeyPressEventArgs("."c)
                onKeyPress.Invoke(form.Controls(name), {e})
                Assert.Equal(","c, e.KeyChar)
                comma = e.KeyChar
            Next
            ' 3 / 1,5 = 2 and 4,5 / 3 = 1,5.
            Fill(form, "StdLong", "3", "StdVel", "1" & comma & "5", "MMLong", "4" & comma & "5", "MMVel", "3")
            Calcular(form)
            Assert.Equal("2", form.Controls("TRS1").Text)
            Assert.Equal("1,5", form.Controls("TRS2").Text)
        End Using
    End Sub
End Class
