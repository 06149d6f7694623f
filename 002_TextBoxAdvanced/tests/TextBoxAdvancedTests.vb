Imports System.Globalization
Imports System.Threading
Imports Campo = TextBoxAdvanced.TextBoxAdvanced

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each field sits first in a form's tab order with a plain TextBox after it, its properties set
''' before the form shows; Enter is raised as a KeyPress on its inner TextBox.
''' </summary>
Public Class TextBoxAdvancedTests

    ''' <summary>
    ''' The field takes TabIndex 0 and a plain TextBox placed below it takes 1, so that box is where
    ''' focus moves on tabbing.
    ''' </summary>
    Private Shared Function Hospedar(campo As Campo) As Form
        Dim f As New Form()
        campo.TabIndex = 0
        f.Controls.Add(campo)
        f.Controls.Add(New TextBox() With {.TabIndex = 1, .Top = 40})
        Return f
    End Function

    ''' <summary>
    ''' The tests reach the field's inner TextBox as its first child control.
    ''' </summary>
    Private Shared Function Interno(campo As Campo) As TextBox
        Return CType(campo.Controls(0), TextBox)
    End Function

    Private Shared Sub Escribir(campo As Campo, texto As String)
        Interno(campo).Focus()
        Interno(campo).Text = texto
        ' OnKeyPress is protected, so reflection calls it with Enter's character, as if the key
        ' had been typed into the focused box.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Interno(campo), {New KeyPressEventArgs(ChrW(Keys.Enter))})
    End Sub

    ''' <summary>Types the text and presses Enter in a shown form; returns the text left.</summary>
    Private Shared Function TrasIntro(campo As Campo, texto As String) As String
        ' Using disposes the form, and the field with it, after the text is read.
        Using f = Hospedar(campo)
            f.Show()
            Escribir(campo, texto)
            Return Interno(campo).Text
        End Using
    End Function

    ''' <summary>
    ''' Runs the form under Application.Run, each step on its own Timer tick, so the {TAB} that
    ''' SendKeys sends is handled by the message loop between steps.
    ''' </summary>
    Private Shared Sub EnBucle(f As Form, ParamArray pasos() As Action)
        ' Each step runs on its own 300 ms tick; the tick after the last step stops the timer and
        ' closes the form, which returns Application.Run.
        Dim t As New Windows.Forms.Timer() With {.Interval = 300}
        ' The lambda captures i, so the count carries across ticks.
        Dim i = 0
        AddHandler t.Tick, Sub()
                               If i < pasos.Length Then
                                   pasos(i)()
                                   i += 1
                               Else
                                   t.Stop()
                                   f.Close()
                               End If
                           End Sub
        AddHandler f.Shown, Sub() t.Start()
        Application.Run(f)
        t.Dispose()
    End Sub

    Private Shared Function ConCultura(Of T)(nombre As String, accion As Func(Of T)) As T
        ' Finally restores the old culture even when the action throws, so no culture leaks into
        ' later tests, which run one at a time.
        Dim anterior = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo(nombre)
        Try
            Return accion()
        Finally
            Thread.CurrentThread.CurrentCulture = anterior
        End Try
    End Function

    <Fact>
    Public Sub FocoPintaSuColorSeleccionaYAlSalirRestaura()
        ' porDefecto keeps the defaults, which the asserts expect to be yellow on focus, all text
        ' selected, and the original colour back on leaving. propio sets its own colours and no
        ' selection.
        Dim porDefecto As New Campo()
        Dim propio As New Campo() With {.AA_onFocusColor = Color.Aqua, .AA_onLostFocusColor = Color.Pink, .AA_TextoSeleccionarEnFoco = False}
        For Each c In {porDefecto, propio}
            Using f = Hospedar(c)
                Interno(c).Text = "hola"
                Dim original = Interno(c).BackColor
                f.Show()
                ' Clearing the selection and moving focus away and back means any selection of the
                ' four letters of "hola" must come from the field's own focus handling.
                Interno(c).Select(0, 0)
                f.Controls(1).Focus()
                Interno(c).Focus()
                Assert.Equal(If(c Is propio, Color.Aqua, Color.Yellow), Interno(c).BackColor)
                Assert.Equal(If(c Is propio, 0, 4), Interno(c).SelectionLength)
                f.Controls(1).Focus()
                Assert.Equal(If(c Is propio, Color.Pink, original), Interno(c).BackColor)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub MayusculasYMinusculasAlEscribirConElCursorAlFinal()
        Dim mayus As New Campo() With {.AA_TextoSoloMayusculas = True}
        Dim minus As New Campo() With {.AA_TextoSoloMinusculas = True}
        Dim ambos As New Campo() With {.AA_TextoSoloMayusculas = True, .AA_TextoSoloMinusculas = True}
        ' SelectedText inserts text as typing would. The asserts expect the text converted and the
        ' caret after its three characters. With both flags on, lower case is expected.
        Interno(mayus).SelectedText = "abC"
        Interno(minus).SelectedText = "AbC"
        Interno(ambos).SelectedText = "AbC"
        Assert.Equal("ABC", Interno(mayus).Text)
        Assert.Equal(3, Interno(mayus).SelectionStart)
        Assert.Equal("abc", Interno(minus).Text)
        Assert.Equal(3, Interno(minus).SelectionStart)
        Assert.Equal("abc", Interno(ambos).Text)
    End Sub

    <Fact>
    Public Sub PatronBorraLoQueNoCoincideYRetieneElFoco()
        ' With Enter not tabbing, focus staying in the field after the failed pattern can only
        ' come from the field itself.
        Dim c As New Campo() With {.AA_ExpresionRegularValidacion = "^[A-Z]{3}[0-9]{3}$", .AA_TabularConIntro = False}
        Using f = Hospedar(c)
            f.Show()
            ' AB1234 fails the pattern, which needs three letters then three digits, so the field
            ' is expected to clear and keep focus.
            Escribir(c, "AB1234")
            Assert.Equal("", Interno(c).Text)
            Assert.True(Interno(c).Focused)
            Assert.False(c.ValidarContenido())
            Interno(c).Text = "ABC123"
            Assert.True(c.ValidarContenido())
        End Using
        ' With no pattern set, any text is expected to validate.
        Dim sinPatron As New Campo()
        Interno(sinPatron).Text = "cualquier cosa"
        Assert.True(sinPatron.ValidarContenido())
    End Sub

    <Fact>
    Public Sub FechaSeReescribeEnLosTresFormatosYLoQueNoEsFechaSeBorra()
        Dim formatos = {Campo.EnumFormatoFecha.dd_mm_yyyy, Campo.EnumFormatoFecha.yyyy_mm_dd, Campo.EnumFormatoFecha.mm_dd_yyyy}
        Dim esperados = {"31-12-2024", "2024-12-31", "12-31-2024"}
        For i = 0 To 2
            Dim c As New Campo() With {.AA_TipoCampo = Campo.EnumTipoCampo.Fecha, .AA_FormatoFecha = formatos(i)}
            ' Under es-ES, 31/12/2024 reads day first, and each format is expected to rewrite it
            ' with hyphens in its own order.
            Assert.Equal(esperados(i), ConCultura("es-ES", Function() TrasIntro(c, "31/12/2024")))
        Next
        Dim mala As New Campo() With {.AA_TipoCampo = Campo.EnumTipoCampo.Fecha}
        ' 32/13/2024 has neither a valid day nor a valid month, so it is expected to be cleared.
        Assert.Equal("", ConCultura("es-ES", Function() TrasIntro(mala, "32/13/2024")))
    End Sub

    <Fact>
    Public Sub NumerosConYSinDecimales()
        ' Under en-US, '.' is the decimal point and ',' the group separator. "1.5" and "1,500"
        ' stay only where decimals are allowed, "12" stays in both fields, and "doce" is cleared
        ' from both.
        Dim esperados As New Dictionary(Of String, String()) From {
            {"1.5", {"1.5", ""}}, {"12", {"12", "12"}}, {"1,500", {"1,500", ""}}, {"doce", {"", ""}}}
        For Each par In esperados
            Dim conDecimales As New Campo() With {.AA_TipoCampo = Campo.EnumTipoCampo.NumeroConDecimales}
            Dim sinDecimales As New Campo() With {.AA_TipoCampo = Campo.EnumTipoCampo.NumeroSinDecimales}
            Assert.Equal(par.Value(0), ConCultura("en-US", Function() TrasIntro(conDecimales, par.Key)))
            Assert.Equal(par.Value(1), ConCultura("en-US", Function() TrasIntro(sinDecimales, par.Key)))
        Next
    End Sub

    <Fact>
    Public Sub ObligatorioNoAvanzaVacioNiConEspaciosYSiConTexto()
        Dim c As New Campo() With {.AA_Obligatorio = True}
        Dim f = Hospedar(c)
        Dim retenido As New List(Of Boolean)
        ' Empty and blank text are expected to hold focus, while "7" lets it move on. Each check
        ' runs a tick after its Enter, so the tab has been handled by then.
        EnBucle(f, Sub() Escribir(c, ""),
                Sub() retenido.Add(Interno(c).Focused),
                Sub() Escribir(c, "   "),
                Sub() retenido.Add(Interno(c).Focused),
                Sub() Escribir(c, "7"),
                Sub() retenido.Add(Interno(c).Focused))
        ' AA_Obligatorio stays set after the checks.
        Assert.True(c.AA_Obligatorio)
        Assert.Equal({True, True, False}, retenido)
    End Sub

    <Fact>
    Public Sub IntroPasaAlSiguienteControlSalvoSinTabularConIntro()
        ' With AA_TabularConIntro True, focus is expected on the next control a tick after Enter;
        ' with False, it is expected to stay in the field.
        For Each tabular In {True, False}
            Dim c As New Campo() With {.AA_TabularConIntro = tabular}
            Dim f = Hospedar(c)
            Dim enSiguiente As Boolean
            EnBucle(f, Sub() Escribir(c, "texto"), Sub() enSiguiente = f.Controls(1).Focused)
            Assert.Equal(tabular, enSiguiente)
        Next
    End Sub
End Class
