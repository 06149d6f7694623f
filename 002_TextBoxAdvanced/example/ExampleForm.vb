''' <summary>
''' Hosts TextBoxAdvanced fields in tab order, set up before the form shows as a designer form is.
''' </summary>
Public Class ExampleForm
    Inherits Form

    ''' <summary>
    ''' Global. starts the lookup at the root namespace, where TextBoxAdvanced.TextBoxAdvanced names
    ''' the class inside its namespace of the same name.
    ''' </summary>
    Friend Fecha As New Global.TextBoxAdvanced.TextBoxAdvanced()
    Friend Entero As New Global.TextBoxAdvanced.TextBoxAdvanced()
    Friend Codigo As New Global.TextBoxAdvanced.TextBoxAdvanced()
    Friend Importe As New Global.TextBoxAdvanced.TextBoxAdvanced()
    Friend Notas As New TextBox()

    Public Sub New()
        ' Every property is set before the fields are added to the form.
        Fecha.AA_TipoCampo = Global.TextBoxAdvanced.TextBoxAdvanced.EnumTipoCampo.Fecha
        Fecha.AA_FormatoFecha = Global.TextBoxAdvanced.TextBoxAdvanced.EnumFormatoFecha.dd_mm_yyyy
        Entero.AA_TipoCampo = Global.TextBoxAdvanced.TextBoxAdvanced.EnumTipoCampo.NumeroSinDecimales
        Entero.AA_Obligatorio = True
        Codigo.AA_ExpresionRegularValidacion = "^[A-Z]{3}[0-9]{3}$"
        Codigo.AA_TextoSoloMayusculas = True
        Importe.AA_TipoCampo = Global.TextBoxAdvanced.TextBoxAdvanced.EnumTipoCampo.NumeroConDecimales

        ' campos and titulos are parallel arrays: index i gives a field, its label, its row and
        ' its tab position.
        Dim campos() As Control = {Fecha, Entero, Codigo, Importe, Notas}
        Dim titulos() As String = {"Fecha (dd-MM-yyyy)", "Entero (obligatorio)", "Código (AAA999)", "Importe", "Notas"}
        For i As Integer = 0 To campos.Length - 1
            ' Rows are 32 pixels apart, and each label sits 3 pixels below its field's top; row 2,
            ' for example, puts the label at y 79 and the field at y 76.
            Controls.Add(New Label() With {.Text = titulos(i), .Location = New Point(12, 15 + i * 32), .AutoSize = True})
            campos(i).Location = New Point(160, 12 + i * 32)
            campos(i).Size = New Size(200, 20)
            ' TabIndex follows the array order, so focus moves from Fecha down to Notas.
            campos(i).TabIndex = i
            Controls.Add(campos(i))
        Next
        Text = "TextBoxAdvanced"
        ClientSize = New Size(380, 180)
    End Sub
End Class
