''' <summary>
''' Checks one form control for a required value and sets or clears its ErrorProvider message,
''' returning whether it passed.
''' </summary>
Public Class clsValidaControl

    Function ValidaControl(ByVal TipoControl As Control, ByVal epErrorControl As ErrorProvider, ByVal strErrorMensaje As String)

        Dim isValido As Boolean = True

        If TypeOf TipoControl Is TextBox Then
            ' Whitespace-only text counts as empty after Trim.
            If TipoControl.Text.Trim Is Nothing Or TipoControl.Text.Trim = "" Then
                epErrorControl.SetError(TipoControl, strErrorMensaje)
                isValido = False
            Else
                ' An empty message clears an earlier error icon once the field is filled in.
                epErrorControl.SetError(TipoControl, "")
            End If

        ElseIf TypeOf TipoControl Is ComboBox Then
            If TypeOf TipoControl Is ComboBox Then
                Dim cboControl As ComboBox = CType(TipoControl, ComboBox)
                ' Only index 0 fails, so the list's first item serves as the prompt entry.
                If cboControl.SelectedIndex = 0 Then
                    epErrorControl.SetError(TipoControl, strErrorMensaje)
                    isValido = False
                Else
                    epErrorControl.SetError(TipoControl, "")

                End If
            End If
        ElseIf TypeOf TipoControl Is MonthCalendar Then
            Dim calControl As MonthCalendar = CType(TipoControl, MonthCalendar)

            If calControl.SelectionRange.Start.Date.ToShortDateString Is Nothing Then
            Else
            End If
        End If
        ' Control types not matched above return True and leave their error untouched.
        Return isValido


    End Function
End Class
