''' <summary>
''' Averages per-period index values that the user types in. The button click reads the period count
''' from the combo box with Val, and a count below 1 only shows a warning. Otherwise it shows one
''' InputBox per period and asks again until the reply is numeric. Each value is listed and summed,
''' and afterwards a blank line is added and the mean is written to the text box, so 80 and 90 give
''' 85. An empty reply leaves the sub at once, so lines already listed stay and no global index is
''' written.
''' </summary>
Public Class Form2

    Private Sub ButtonIngresarelindice_Click(sender As Object, e As EventArgs) Handles ButtonIngresarelindice.Click

        If Val(ComboBoxCantidaddePeriodos.Text) < 1 Then

            MsgBox("Deber seleccionar la cantidad de Periodos Antes de continuar", MsgBoxStyle.Exclamation)

        Else

            Dim contador As Double
            contador = Val(ComboBoxCantidaddePeriodos.Text)
            Dim indicedeperiodo As Double
            Dim suma As Double = 0
            Dim indiceglobal As Double
            Dim entrada As String

            For i = 1 To contador

                Do
                    entrada = InputBox("Introduzca el indice del periodo #" & i)
                    If entrada = "" Then Exit Sub
                Loop Until IsNumeric(entrada)
                indicedeperiodo = Val(entrada)
                ListBoxResultado.Items.Add("En el periodo #" & i & "   tiene:" & indicedeperiodo)
                suma = suma + indicedeperiodo

            Next i

            indiceglobal = suma / contador

            ListBoxResultado.Items.Add("")
            TextBoxElindiceglobales.Text = "El indice global es: " & indiceglobal

        End If
    End Sub
End Class
