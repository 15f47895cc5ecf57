' Stand-in for the Microsoft Script Control (msscript.ocx, a Windows COM component), which
' can't be had here. It holds only what the program calls: Language and Eval. Eval works out
' the VBScript expressions that the forms build: numbers with '.' and an exponent, + - * / ^,
' brackets and ABS SGN FIX INT SQR SIN COS TAN ATN LOG EXP. Errors carry VBScript's numbers.
Imports System.Globalization

Namespace MSScriptControl

    Public Class ScriptControl

        ''' <summary>
        ''' Language is stored but never read, so Eval runs the same arithmetic parser whatever it
        ''' holds; the real control hands the expression to the script engine that Language names.
        ''' </summary>
        Public Property Language As String

        Private sText As String
        Private iPos As Integer

        ''' <summary>
        ''' Here Eval gives back a Double on every success and accepts only numbers, + - * / ^,
        ''' brackets and the listed functions; VBScript through the real control also evaluates
        ''' strings, comparisons, \, Mod and variables, and gives an Integer subtype for
        ''' whole-number sums such as 1+1.
        ''' </summary>
        Public Function Eval(ByVal Expression As String) As Object
            sText = Expression
            iPos = 0
            Dim d As Double = Summe()
            If Not Ende() Then SyntaxFehler()
            Return d
        End Function

        ' + and - bind loosest.
        Private Function Summe() As Double
            Dim d As Double = Produkt()
            Do
                If Zeichen("+") Then
                    d = Pruefen(d + Produkt())
                ElseIf Zeichen("-") Then
                    d = Pruefen(d - Produkt())
                Else
                    Return d
                End If
            Loop
        End Function

        Private Function Produkt() As Double
            Dim d As Double = Vorzeichen()
            Do
                If Zeichen("*") Then
                    d = Pruefen(d * Vorzeichen())
                ElseIf Zeichen("/") Then
                    Dim n As Double = Vorzeichen()
                    If n = 0 Then Err.Raise(11)
                    d = Pruefen(d / n)
                Else
                    Return d
                End If
            Loop
        End Function

        ' Unary minus binds looser than ^, so -2^2 is -4.
        Private Function Vorzeichen() As Double
            If Zeichen("-") Then Return -Vorzeichen()
            If Zeichen("+") Then Return Vorzeichen()
            Return Potenz()
        End Function

        ' ^ is worked out from left to right; its exponent may carry a sign (2^-1).
        Private Function Potenz() As Double
            Dim d As Double = Wert()
            While Zeichen("^")
                Dim n As Double
                If Zeichen("-") Then
                    n = -Wert()
                Else
                    Zeichen("+")
                    n = Wert()
                End If
                If d < 0 And n <> Math.Floor(n) Then Err.Raise(5)
                If d = 0 And n < 0 Then Err.Raise(11)
                d = Pruefen(Math.Pow(d, n))
            End While
            Return d
        End Function

        Private Function Wert() As Double
            If Zeichen("(") Then
                Dim d As Double = Summe()
                If Not Zeichen(")") Then SyntaxFehler()
                Return d
            End If
            Leer()
            If iPos >= sText.Length Then SyntaxFehler()
            Dim c As Char = sText(iPos)
            If Char.IsDigit(c) Or c = "."c Then Return Zahl()
            If Char.IsLetter(c) Then
                Dim iStart As Integer = iPos
                While iPos < sText.Length AndAlso Char.IsLetter(sText(iPos))
                    iPos += 1
                End While
                Dim sName As String = sText.Substring(iStart, iPos - iStart).ToUpperInvariant()
                If Not Zeichen("(") Then SyntaxFehler()
                Dim a As Double = Summe()
                If Not Zeichen(")") Then SyntaxFehler()
                Return Funktion(sName, a)
            End If
            SyntaxFehler()
            Return 0
        End Function

        Private Function Funktion(ByVal sName As String, ByVal a As Double) As Double
            Select Case sName
                Case "ABS" : Return Math.Abs(a)
                Case "SGN" : Return Math.Sign(a)
                Case "FIX" : Return Math.Truncate(a)
                Case "INT" : Return Math.Floor(a)
                Case "SQR"
                    If a < 0 Then Err.Raise(5)
                    Return Math.Sqrt(a)
                Case "SIN" : Return Math.Sin(a)
                Case "COS" : Return Math.Cos(a)
                Case "TAN" : Return Math.Tan(a)
                Case "ATN" : Return Math.Atan(a)
                Case "LOG"
                    If a <= 0 Then Err.Raise(5)
                    Return Math.Log(a)
                Case "EXP" : Return Pruefen(Math.Exp(a))
            End Select
            ' An unknown name is an undefined variable or function in VBScript.
            Err.Raise(13, , "Typen unverträglich: '" & sName & "'")
            Return 0
        End Function

        Private Function Zahl() As Double
            Dim iStart As Integer = iPos
            While iPos < sText.Length AndAlso (Char.IsDigit(sText(iPos)) Or sText(iPos) = "."c)
                iPos += 1
            End While
            If iPos < sText.Length AndAlso Char.ToUpperInvariant(sText(iPos)) = "E"c Then
                iPos += 1
                If iPos < sText.Length AndAlso (sText(iPos) = "+"c Or sText(iPos) = "-"c) Then iPos += 1
                If iPos >= sText.Length OrElse Not Char.IsDigit(sText(iPos)) Then SyntaxFehler()
                While iPos < sText.Length AndAlso Char.IsDigit(sText(iPos))
                    iPos += 1
                End While
            End If
            Dim d As Double
            If Not Double.TryParse(sText.Substring(iStart, iPos - iStart), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then SyntaxFehler()
            Return Pruefen(d)
        End Function

        ' Overflow (VBScript error 6) where a result leaves the range of Double.
        Private Function Pruefen(ByVal d As Double) As Double
            If Double.IsInfinity(d) Or Double.IsNaN(d) Then Err.Raise(6)
            Return d
        End Function

        Private Function Zeichen(ByVal s As String) As Boolean
            Leer()
            If iPos < sText.Length AndAlso sText(iPos) = s Then
                iPos += 1
                Return True
            End If
            Return False
        End Function

        Private Sub Leer()
            While iPos < sText.Length AndAlso Char.IsWhiteSpace(sText(iPos))
                iPos += 1
            End While
        End Sub

        Private Function Ende() As Boolean
            Leer()
            Return iPos >= sText.Length
        End Function

        Private Sub SyntaxFehler()
            Err.Raise(1002, , "Syntaxfehler")
        End Sub

    End Class

End Namespace
