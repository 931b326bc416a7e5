''' <summary>
''' Collects one grade per class through input boxes, lists each grade and shows their average as
''' the period index. The grade button reads the class count from the combo box, loops that many
''' times adding each grade to a running sum, then divides the sum by the count. The clear and
''' global-index buttons both put the combo back to its placeholder and empty the list and result
''' box, and the global-index button then shows Form2. Key handlers on the combo and result box
''' reject letters, digits and separator keys with a message.
''' </summary>
Public Class Form1


    Private Sub TextBoxNotadelaclase_TextChanged(sender As Object, e As EventArgs)

    End Sub


    Private Sub ButtonIniciaraingresarlasnotas_Click(sender As Object, e As EventArgs) Handles ButtonIniciaraingresarlasnotas.Click

        ' The placeholder, or a count edited away to no number, gives less than 1 from Val
        ' and is refused here, so no 0/0 reaches the result.
        If Val(ComboBoxCantidaddeClases.Text) < 1 Then

            MsgBox("Deber seleccionar la cantidad de Clases Antes de continuar", MsgBoxStyle.Exclamation)

        Else

            'trasnformar text del combo a val de numeros para que me deje colocar lo que haya colocado dentro del combo

            Dim contador As Double
            ' Val reads the leading number of the text, so a chosen "3" gives 3; the guard above
            ' keeps this at 1 or more.
            contador = Val(ComboBoxCantidaddeClases.Text)
            Dim nota As Double
            Dim indice As Double = 0
            Dim indicedeperiodo As Double
            Dim entrada As String

            For i = 1 To contador

                ' A cancelled or empty entry stops the run; a non-numeric one is asked again.
                Do
                    entrada = InputBox("Introduzca la nota de la clase #" & i)
                    ' Leaving here keeps the grades already listed but leaves the index box
                    ' unchanged.
                    If entrada = "" Then Exit Sub
                Loop Until IsNumeric(entrada)
                nota = Val(entrada)
                ListBoxResultado.Items.Add("En la clase #" & i & "   tiene:" & nota)
                indice = indice + nota

            Next i

            ' With 3 classes graded 80, 90 and 70, the sum is 240 and the index is 80.
            indicedeperiodo = indice / contador

            ' The list is not cleared before a run, so this blank line separates one run's grades
            ' from the next.
            ListBoxResultado.Items.Add("")
            TextBoxElindicedelperiodoes.Text = "El indice del periodo es: " & indicedeperiodo

        End If
    End Sub

    Private Sub ButtonLimpiarDatos_Click(sender As Object, e As EventArgs) Handles ButtonLimpiarDatos.Click

        ' Val of the placeholder is 0, so the next grade run is refused until a count is chosen
        ' again.
        ComboBoxCantidaddeClases.Text = "SELECCIONE"


        ListBoxResultado.Items.Clear()
        TextBoxElindicedelperiodoes.Clear()
        ComboBoxCantidaddeClases.Focus()

    End Sub

    Private Sub ComboBoxCantidaddeClases_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBoxCantidaddeClases.KeyPress

        ' Setting Handled drops the key; other keys, such as punctuation and backspace, still
        ' reach the combo.
        If Char.IsLetter(e.KeyChar) Then

            e.Handled = True
            MsgBox("No se puede escribir aqui mi loco ", MsgBoxStyle.Critical)
            ComboBoxCantidaddeClases.Focus()
        ElseIf Char.IsNumber(e.KeyChar) Then
            e.Handled = True
            MsgBox("No se puede escribir aqui mi loco ", MsgBoxStyle.Critical)
            ComboBoxCantidaddeClases.Focus()

        ElseIf Char.IsSeparator(e.KeyChar) Then

            e.Handled = True
            MsgBox("No se puede agregar espacios", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub TextBoxElindicedelperiodoes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxElindicedelperiodoes.KeyPress


        ' The same filter as the combo's, but after a rejected letter or digit focus moves to the
        ' combo.
        If Char.IsLetter(e.KeyChar) Then

            e.Handled = True
            MsgBox("No se puede escribir aqui mi loco no entendes", MsgBoxStyle.Critical)
            ComboBoxCantidaddeClases.Focus()
        ElseIf Char.IsNumber(e.KeyChar) Then
            e.Handled = True
            MsgBox("No se puede escribir aqui mi loco no entendes", MsgBoxStyle.Critical)
            ComboBoxCantidaddeClases.Focus()

        ElseIf Char.IsSeparator(e.KeyChar) Then

            e.Handled = True
            MsgBox("No se puede agregar espacios", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub ButtonCalcularelIndiceGlobal_Click(sender As Object, e As EventArgs) Handles ButtonCalcularelIndiceGlobal.Click

        ComboBoxCantidaddeClases.Text = "SELECCIONE"

        ListBoxResultado.Items.Clear()
        TextBoxElindicedelperiodoes.Clear()

        Form2.Show()

    End Sub

    Private Sub ButtonSalir_Click(sender As Object, e As EventArgs) Handles ButtonSalir.Click

        Me.Close()

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Draws the form at 90% opacity; the list and text-change handlers below set the same
        ' value again.
        Me.Opacity = 0.9

    End Sub

    Private Sub ListBoxResultado_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxResultado.SelectedIndexChanged

        Me.Opacity = 0.9

    End Sub

    Private Sub TextBoxElindicedelperiodoes_TextChanged(sender As Object, e As EventArgs) Handles TextBoxElindicedelperiodoes.TextChanged

        Me.Opacity = 0.9

    End Sub
End Class
