Imports System.Reflection

''' <summary>
''' Plays the user for the tests: answers the modal dialogs that the program opens and clicks
''' rows of its lists.
''' </summary>
Module Usuario

    ''' <summary>
    ''' The texts held by the dialogs answered so far (a message box keeps its message there).
    ''' </summary>
    Public Mensajes As New List(Of String)

    ''' <summary>
    ''' Answers the next modal dialog: types texto into its text field, when given, and clicks
    ''' the button captioned boton.
    ''' </summary>
    Sub Responder(ByVal boton As String, Optional ByVal texto As String = Nothing)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                               If Not f.Modal Then Exit Sub
                               t.Dispose()
                               For Each campo As FieldInfo In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
                                   If campo.FieldType Is GetType(String) Then Mensajes.Add(campo.GetValue(f))
                               Next
                               For Each c As Control In f.Controls
                                   If texto IsNot Nothing And (TypeOf c Is TextBox Or TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown) Then c.Text = texto
                               Next
                               For Each c As Control In f.Controls
                                   If TypeOf c Is Button And c.Text = boton Then
                                       CType(c, Button).PerformClick()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' Scrolls lista to row fila and presses the left mouse button on it.
    ''' </summary>
    Sub ClicFila(ByVal lista As ListBox, ByVal fila As Integer)
        lista.TopIndex = fila
        Dim args As New MouseEventArgs(MouseButtons.Left, 1, 5, (fila - lista.TopIndex) * lista.ItemHeight + 2, 0)
        lista.GetType().GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(lista, {args})
        lista.GetType().GetMethod("OnMouseUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(lista, {args})
    End Sub

End Module
