Imports System.Reflection
Imports calculo_de_indice

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ' Runs act while a timer answers each modal dialog it opens (MsgBox or InputBox):
    ' an InputBox gets the next reply in its TextBox, then the dialog's AcceptButton is clicked.
    ' Returns how many dialogs were answered.
    Private Shared Function Answer(act As Action, ParamArray replies As String()) As Integer
        ' Dialogs already clicked are remembered so that none is answered twice, and their count
        ' picks the next reply, so a message box answered between prompts also moves the index
        ' forward.
        Dim answered As New List(Of Form)
        ' This is a Windows Forms timer, so Tick runs on the UI thread while the modal dialog's
        ' message loop is pumping, and that is what lets it reach the dialog while act is blocked.
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    ' Skips the application's own windows and any form without an AcceptButton,
                    ' leaving only the dialogs that act opened.
                    If TypeOf f Is Form1 OrElse TypeOf f Is Form2 OrElse answered.Contains(f) OrElse f.AcceptButton Is Nothing Then Continue For
                    For Each c As Control In f.Controls
                        If TypeOf c Is TextBox Then c.Text = replies(answered.Count)
                    Next
                    answered.Add(f)
                    f.AcceptButton.PerformClick()
                    ' Answers at most one dialog per tick, because the click can close it and
                    ' change OpenForms while it is being enumerated.
                    Exit For
                Next
            End Sub
        timer.Start()
        act()
        ' Stopped once act returns so that no later dialog is answered by mistake.
        timer.Stop()
        Return answered.Count
    End Function

    ' Raises KeyPress on the box as a typed key would; returns whether the key was swallowed.
    Private Shared Function Press(box As Control, key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        ' OnKeyPress is protected, so reflection calls it to run the KeyPress handlers exactly as
        ' a typed key would.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {e})
        Return e.Handled
    End Function

    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        ' Showing the form puts it in Application.OpenForms, and Answer relies on that collection.
        form.Show()
        Return form
    End Function

    Private Shared Function ShownWithAGrade() As Form1
        Dim form = Shown()
        form.ComboBoxCantidaddeClases.SelectedIndex = 0
        ' One reply is supplied, which leaves a listed grade for the clearing tests to wipe.
        Answer(AddressOf form.ButtonIniciaraingresarlasnotas.PerformClick, "75")
        Return form
    End Function

    Private Shared Sub AssertCleared(form As Form1)
        Assert.Equal("SELECCIONE", form.ComboBoxCantidaddeClases.Text)
        Assert.Empty(form.ListBoxResultado.Items)
        Assert.Equal("", form.TextBoxElindicedelperiodoes.Text)
    End Sub

    <Fact>
    Public Sub IngresarLaNota_AveragesTheGradesAndWarnsWithoutACount()
        Dim form = Shown()
        ' With nothing chosen, the click must open exactly one warning dialog and no prompts.
        Assert.Equal(1, Answer(AddressOf form.ButtonIniciaraingresarlasnotas.PerformClick))
        form.ComboBoxCantidaddeClases.Text = "SELECCIO"
        Assert.Equal(1, Answer(AddressOf form.ButtonIniciaraingresarlasnotas.PerformClick))
        Assert.Empty(form.ListBoxResultado.Items)

        ' A non-numeric grade is asked again; a cancelled one stops the run.
        form.ComboBoxCantidaddeClases.SelectedIndex = 2
        ' Four dialogs for three grades, because "abc" is asked again; the grades 80, 90 and 70
        ' give (80+90+70)/3 = 80.
        Assert.Equal(4, Answer(AddressOf form.ButtonIniciaraingresarlasnotas.PerformClick, "80", "abc", "90", "70"))
        ' Cancelling the first prompt must leave the earlier results untouched, as the next
        ' assertions check.
        Assert.Equal(1, Answer(AddressOf form.ButtonIniciaraingresarlasnotas.PerformClick, ""))
        Assert.Equal({"En la clase #1   tiene:80", "En la clase #2   tiene:90", "En la clase #3   tiene:70", ""},
                     form.ListBoxResultado.Items.Cast(Of String)())
        Assert.Equal("El indice del periodo es: 80", form.TextBoxElindicedelperiodoes.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub LimpiarDatos_ResetsTheCountListAndResult()
        Dim form = ShownWithAGrade()

        form.ButtonLimpiarDatos.PerformClick()
        AssertCleared(form)
        form.Close()
    End Sub

    <Fact>
    Public Sub KeyGuards_SwallowLettersDigitsAndSpacesWithAWarning()
        Dim form = Shown()
        ' The CType makes the array element type Control, so both boxes go through the same loop.
        For Each box As Control In {form.ComboBoxCantidaddeClases, CType(form.TextBoxElindicedelperiodoes, Control)}
            For Each key In "a5 "
                Dim handled As Boolean
                Assert.Equal(1, Answer(Sub() handled = Press(box, key)))
                Assert.True(handled, box.Name & " let '" & key & "' through")
            Next
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub Salir_ClosesTheMainWindow()
        Dim form = Shown()
        form.ButtonSalir.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub CalcularElIndiceGlobal_ClearsThisWindowAndAveragesThePeriods()
        Dim form = ShownWithAGrade()

        form.ButtonCalcularelIndiceGlobal.PerformClick()
        AssertCleared(form)

        ' Single also asserts that exactly one Form2 window was opened.
        Dim ventana = Application.OpenForms.OfType(Of Form2)().Single()
        Assert.True(ventana.Visible)
        Assert.Equal(1, Answer(AddressOf ventana.ButtonIngresarelindice.PerformClick))
        ventana.ComboBoxCantidaddePeriodos.Text = ""
        Assert.Equal(1, Answer(AddressOf ventana.ButtonIngresarelindice.PerformClick))
        Assert.Empty(ventana.ListBoxResultado.Items)

        ventana.ComboBoxCantidaddePeriodos.SelectedIndex = 1
        ' Index 1 gives two periods; "abc" is asked again, so three dialogs, and (80+90)/2 = 85.
        Assert.Equal(3, Answer(AddressOf ventana.ButtonIngresarelindice.PerformClick, "80", "abc", "90"))
        Assert.Equal({"En el periodo #1   tiene:80", "En el periodo #2   tiene:90", ""},
                     ventana.ListBoxResultado.Items.Cast(Of String)())
        Assert.Equal("El indice global es: 85", ventana.TextBoxElindiceglobales.Text)
        ventana.Close()
        form.Close()
    End Sub
End Class
