' NTSTextBoxNum: numeric edit box. Shows its value in NTSFormat; NTSSetParam sets the caption used in
' messages, the format, the maximum length and the accepted range; text that isn't a number or is out
' of range is refused.
Public Class NTSTextBoxNum
    Inherits NTSTextBox

    ''' <summary>
    ''' Until another format is set, values show as whole numbers: 12.4 shows as "12".
    ''' </summary>
    Private strFormat As String = "0"
    ''' <summary>
    ''' The full Decimal range, so nothing is out of range until NTSSetParam narrows it.
    ''' </summary>
    Protected dMin As Decimal = Decimal.MinValue
    Protected dMax As Decimal = Decimal.MaxValue

    Public Overridable Property NTSFormat As String
        Get
            Return strFormat
        End Get
        Set(ByVal value As String)
            strFormat = value
            Dim dValore As Decimal
            ' Only text that reads as a number is reformatted; blank text reads as 0, so an empty
            ' box shows the formatted zero.
            If NTSLeggi(Text, dValore) Then Text = dValore.ToString(strFormat)
        End Set
    End Property

    Public Overridable Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strNomeCampo As String, ByVal strFormat As String, Optional ByVal nMaxLen As Integer = 0, Optional ByVal dMin As Decimal = Decimal.MinValue, Optional ByVal dMax As Decimal = Decimal.MaxValue)
        Me.oMenu = oMenu
        Me.strNomeCampo = strNomeCampo
        Me.dMin = dMin
        Me.dMax = dMax
        If nMaxLen > 0 Then
            Me.nMaxLen = nMaxLen
            Properties.MaxLength = nMaxLen
        End If
        NTSFormat = strFormat
    End Sub

    ' valori iniziali del designer
    Public Overridable Property TextDec As Decimal
        Get
            Dim dValore As Decimal
            NTSLeggi(Text, dValore)
            Return dValore
        End Get
        Set(ByVal value As Decimal)
            Text = value.ToString(strFormat)
        End Set
    End Property

    Public Overridable Property TextInt As Integer
        Get
            ' CInt rounds half to even (2.5 gives 2, 3.5 gives 4) and throws OverflowException
            ' beyond the range of Integer.
            Return CInt(TextDec)
        End Get
        Set(ByVal value As Integer)
            TextDec = value
        End Set
    End Property

    ' vuoto vale 0
    Protected Function NTSLeggi(ByVal strTesto As String, ByRef dValore As Decimal) As Boolean
        dValore = 0
        ' Blank text is 0 and accepted; text that doesn't parse leaves dValore at 0 and returns
        ' False.
        If strTesto.Trim = "" Then Return True
        Return Decimal.TryParse(strTesto, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, dValore)
    End Function

    Protected Overrides Function NTSConvalida(ByVal strTesto As String, ByRef strErr As String) As String
        Dim dValore As Decimal
        If Not NTSLeggi(strTesto, dValore) Then
            strErr = "Il campo '" & NTSNomeCampo() & "' accetta solo numeri."
            Return strTesto
        End If
        ' The bounds are inclusive: with dMin 1 and dMax 10, "10" passes and "0" is refused, so
        ' NTSConferma puts back NTSOldValue.
        If dValore < dMin OrElse dValore > dMax Then
            strErr = "Il valore del campo '" & NTSNomeCampo() & "' deve essere compreso tra " & dMin.ToString & " e " & dMax.ToString & "."
            Return strTesto
        End If
        Return dValore.ToString(strFormat)
    End Function

    Protected Overrides Function NTSIsDescrizione(ByVal strTesto As String) As Boolean
        Dim dValore As Decimal
        ' Any text that isn't a number counts as a description, so a coded field tries
        ' autocompletion first; blank text reads as 0 and never does.
        Return Not NTSLeggi(strTesto, dValore)
    End Function

    Protected Overrides Function NTSDaDb(ByVal oValore As Object) As String
        ' A null value shows as the formatted zero, never as an empty box.
        If oValore Is Nothing OrElse IsDBNull(oValore) Then oValore = 0
        Return Convert.ToDecimal(oValore).ToString(strFormat)
    End Function

    Protected Overrides Function NTSADb(ByVal strTesto As String, ByVal tipo As Type) As Object
        Dim dValore As Decimal
        NTSLeggi(strTesto, dValore)
        ' Unreadable text stores 0; a typed column gets a converted value, so 2.5 going into an
        ' Integer column becomes 2 (half to even).
        If tipo Is Nothing OrElse tipo Is GetType(Object) Then Return dValore
        Return Convert.ChangeType(dValore, tipo)
    End Function

End Class
