Public Class Form2

    Private Sub ButtonIngresarelindice_Click(sender As Object, e As EventArgs) Handles ButtonIngresarelindice.Click

        If ComboBoxCantidaddePeriodos.Text = "SELECCIONE" Then

            MsgBox("Deber seleccionar la cantidad de Periodos Antes de continuar", MsgBoxStyle.Exclamation)

        Else

            Dim contador As Double
            contador = Val(ComboBoxCantidaddePeriodos.Text)
            Dim indicedeperiodo As Double
            Dim suma As Double = 0
            Dim indiceglobal As Double

            For i = 1 To contador

                indicedeperiodo = Val(InputBox("Introduzca el indice del periodo #" & i))
                ListBoxResultado.Items.Add("En el periodo #" & i & "   tiene:" & indicedeperiodo)
                suma = suma + indicedeperiodo

            Next i

            indiceglobal = suma / contador

            ListBoxResultado.Items.Add("")
            TextBoxElindiceglobales.Text = "El indice global es: " & indiceglobal

        End If
    End Sub
End Class
