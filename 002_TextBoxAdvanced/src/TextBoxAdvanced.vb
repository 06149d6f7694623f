''' <summary>
''' UserControl wrapping a single docked TextBox; on Enter it checks the pattern, then the field
''' type, and only when nothing failed does it send Tab to move focus on.
''' </summary>
Public Class TextBoxAdvanced

    Public Enum EnumTipoCampo
        Libre
        Fecha
        NumeroSinDecimales
        NumeroConDecimales
        ListaCerrada
    End Enum

    Public Enum EnumFormatoFecha
        dd_mm_yyyy
        yyyy_mm_dd
        mm_dd_yyyy
    End Enum

    Private sAuthor As String
    Private onfocusColor As Color = Color.Yellow
    Private DefaultColor As Color
 
    Private bTabularConIntro As Boolean = True
    Private bSeleccionarContenidoConGotfocus As Boolean = True

    Private nTipoCampo As EnumTipoCampo
    Private bTextoSoloMayusculas As Boolean
    Private bTextoSoloMinusculas As Boolean
    Private bObligatorio As Boolean

    Private sLibre1 As String
    Private sLibre2 As String
    Private sLibre3 As String

    Private sExpresionRegularValidacion As String
    Private nFormatoFecha As EnumFormatoFecha

    Private bValidacionErronea As Boolean
 
    Public Property AA_Author() As String
        Get
            Return "autor@correo.example"
        End Get
        Set(ByVal value As String)
            sAuthor = value
        End Set
    End Property

    Public Property AA_onFocusColor() As Color
        Get
            Return onfocusColor
        End Get
        Set(ByVal value As Color)
            onfocusColor = value
        End Set
    End Property

    Public Property AA_onLostFocusColor() As Color
        Get
            Return DefaultColor
        End Get
        Set(ByVal value As Color)
            DefaultColor = value
        End Set
    End Property

    ''' <summary>
    ''' Determina si al recibir el foco el Textbox se seleccionará automáticamente todo el contenido
    ''' </summary>
    Public Property AA_TextoSeleccionarEnFoco() As Boolean
        Get
            Return bSeleccionarContenidoConGotfocus
        End Get
        Set(ByVal value As Boolean)
            bSeleccionarContenidoConGotfocus = value
        End Set
    End Property

    ''' <summary>
    ''' Determina si al introducir el texto en el campo, éste se transformará automáticamente a mayúsculas
    ''' </summary>
    Public Property AA_TextoSoloMayusculas() As Boolean
        Get
            Return bTextoSoloMayusculas
        End Get
        Set(ByVal value As Boolean)
            bTextoSoloMayusculas = value
        End Set
    End Property

    ''' <summary>
    ''' Determina que el texto del campo deba escribirse siempre en minúsculas
    ''' </summary>
    Public Property AA_TextoSoloMinusculas() As Boolean
        Get
            Return bTextoSoloMinusculas
        End Get
        Set(ByVal value As Boolean)
            bTextoSoloMinusculas = value
        End Set
    End Property

    ''' <summary>
    ''' Si se establece ésta propiedad a true, el campo no permitirá dejar el textbox vacío
    ''' </summary>
    Public Property AA_Obligatorio() As Boolean
        Get
            Return bObligatorio
        End Get
        Set(ByVal value As Boolean)
            bObligatorio = value
        End Set
    End Property


    ''' <summary>
    ''' Si ésta propiedad se establece en true el campo hará tab con el sistema tras pulsar intro, salvo que la pulsación de intro no haya superado la validación (si la hubiere)
    ''' </summary>
    Public Property AA_TabularConIntro() As Boolean
        Get
            Return bTabularConIntro
        End Get
        Set(ByVal value As Boolean)
            bTabularConIntro = value
        End Set
    End Property

    ''' <summary>
    ''' Para determinar el tipo de control y establecer rutinas de validación de los dizintos tipos
    ''' </summary>
    Public Property AA_TipoCampo() As EnumTipoCampo
        Get
            Return nTipoCampo
        End Get
        Set(ByVal value As EnumTipoCampo)
            nTipoCampo = value
        End Set
    End Property

    ''' <summary>
    ''' En caso de necesitalo se puede establecer una variable pública para solicitar con distintos formatos
    ''' </summary>
    Public Property AA_FormatoFecha() As EnumFormatoFecha
        Get
            Return nFormatoFecha
        End Get
        Set(ByVal value As EnumFormatoFecha)
            nFormatoFecha = value
        End Set
    End Property

    Public Property AA_Libre1() As String
        Get
            Return sLibre1
        End Get
        Set(ByVal value As String)
            sLibre1 = value
        End Set
    End Property

    Public Property AA_Libre2() As String
        Get
            Return sLibre2
        End Get
        Set(ByVal value As String)
            sLibre2 = value
        End Set
    End Property

    Public Property AA_Libre3() As String
        Get
            Return sLibre3
        End Get
        Set(ByVal value As String)
            sLibre3 = value
        End Set
    End Property

    Public Property AA_ExpresionRegularValidacion() As String
        Get
            Return sExpresionRegularValidacion
        End Get
        Set(ByVal value As String)
            sExpresionRegularValidacion = value
        End Set
    End Property
  
    ''' <summary>
    ''' Valida al contenido del texto con respecto a la expresión regular que el usuario haya incluido
    ''' </summary>
    Function ValidarContenido() As Boolean
        ' An unset pattern is Nothing, which VB also treats as equal to "", so no pattern check is
        ' made.
        If sExpresionRegularValidacion = "" Then Return True

        ' IsMatch succeeds on a match anywhere in the text unless the pattern is anchored with ^
        ' and $. An invalid pattern throws ArgumentException.
        If System.Text.RegularExpressions.Regex.IsMatch(TextBox1.Text, sExpresionRegularValidacion) = False Then
            TextBox1.Text = ""
            TextBox1.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        TextBox1.BackColor = Me.AA_onFocusColor
        If bSeleccionarContenidoConGotfocus Then TextBox1.SelectAll()
    End Sub

    Private Sub TextBoxAdvanced_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Captures the designer back colour so LostFocus can restore it, unless the host set one.
        If DefaultColor.IsEmpty Then DefaultColor = TextBox1.BackColor
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Enter arrives in KeyPress as a carriage return, which is the character Keys.Enter
        ' converts to.
        If e.KeyChar = Chr(Windows.Forms.Keys.Enter) Then
            ' Trim makes a spaces-only entry count as empty. Leaving here skips the Tab, so a
            ' required field keeps the focus until it has text.
            If bObligatorio AndAlso Trim(TextBox1.Text) = "" Then Exit Sub

            ' ValidarContenido has already cleared the text and refocused on a mismatch; leaving
            ' here keeps the type checks and the Tab from running.
            If ValidarContenido() = False Then
                TextBox1.Text = ""
                Exit Sub
            End If

            ' Reset on every Enter so a failure on an earlier press does not block the Tab now.
            bValidacionErronea = False

            Select Case nTipoCampo
                Case EnumTipoCampo.Fecha
                    ' IsDate and CDate parse with the current culture. An unparsable date is
                    ' cleared and, unless the field is required, focus still moves on.
                    If IsDate(TextBox1.Text) = False Then
                        TextBox1.Text = ""
                    Else
                        bValidacionErronea = False
                        If Me.nFormatoFecha = EnumFormatoFecha.dd_mm_yyyy Then
                            ' Dashes are the separator in every format; MM is month, mm would be
                            ' minutes.
                            TextBox1.Text = CDate(TextBox1.Text).ToString("dd-MM-yyyy")
                        ElseIf Me.nFormatoFecha = EnumFormatoFecha.yyyy_mm_dd Then
                            TextBox1.Text = CDate(TextBox1.Text).ToString("yyyy-MM-dd")
                        ElseIf Me.nFormatoFecha = EnumFormatoFecha.mm_dd_yyyy Then
                            TextBox1.Text = CDate(TextBox1.Text).ToString("MM-dd-yyyy")
                        End If
                    End If
                Case EnumTipoCampo.NumeroConDecimales
                    If IsNumeric(TextBox1.Text) = False Then
                        TextBox1.Text = ""
                        ' The later required check also flags an empty required field, so this
                        ' line only sets the flag earlier.
                        If bObligatorio Then bValidacionErronea = True
                    End If
                Case EnumTipoCampo.NumeroSinDecimales
                    ' IsNumeric accepts decimals, so both separators are rejected because either
                    ' can be the decimal mark depending on culture. Thousands separators are
                    ' rejected too. Text already cleared passes the later checks unchanged.
                    If IsNumeric(TextBox1.Text) = False Then TextBox1.Text = ""
                    If InStr(TextBox1.Text, ",") > 0 Then TextBox1.Text = ""
                    If InStr(TextBox1.Text, ".") > 0 Then TextBox1.Text = ""
                Case EnumTipoCampo.Libre
            End Select

            ' Both operands are Boolean, so And gives the same result as AndAlso here.
            If bObligatorio And TextBox1.Text = "" Then
                bValidacionErronea = True
            End If

            ' SendKeys sends Tab to the active window, which moves focus to the next control in
            ' tab order.
            If bValidacionErronea = False AndAlso bTabularConIntro Then System.Windows.Forms.SendKeys.Send("{TAB}")
        End If

    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = DefaultColor
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim nCursor As Integer = TextBox1.SelectionStart
        ' Lower case wins when both options are on: each step re-raises TextChanged, so running
        ' both would turn the text back and forth without end.
        If bTextoSoloMayusculas AndAlso Not bTextoSoloMinusculas Then
            TextBox1.Text = UCase(TextBox1.Text)
            ' Replacing Text moves the caret to the start, so it is put back where it was for typing
            ' to continue there.
            TextBox1.SelectionStart = nCursor
        End If

        If bTextoSoloMinusculas Then
            TextBox1.Text = LCase(TextBox1.Text)
            TextBox1.SelectionStart = nCursor
        End If
    End Sub
End Class
