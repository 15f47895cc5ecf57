''' <summary>
''' Shared helpers and program-wide state for a Windows Forms program. GetCurrentLine and
''' GetCurrentCol ask the Win32 edit control behind a TextBox where the caret is. The input filters
''' take a typed character code, and for some the box's current text, and return the code to keep, 0
''' to drop it, or in GueltigeZeichen a report value above 1000. Formeltest checks a formula by
''' stripping allowed tokens, and MultiplikationszeichenEinfuegen adds implied '*' signs. The base
''' converters all pass through a decimal string made by BinDez, OctDez or HexDez and written out by
''' DezBin, DezOct or DezHex, while the Nebentastatur routines append a character to the text box
''' picked by radio buttons on a form.
''' </summary>
Module modMain
    ''' <summary>
    ''' Declares the Win32 SendMessageW entry point with integer wParam and lParam, which is enough
    ''' for the two edit-control queries below, since both return an integer.
    ''' </summary>
    Private Declare Function SendMessage Lib "user32.dll" Alias "SendMessageW" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

    ''' <summary>
    ''' Edit-control message: given a character index in wParam, or -1 for the line holding the
    ''' current selection start, it returns that line's zero-based number.
    ''' </summary>
    Private Const EM_LINEFROMCHAR As Integer = 201
    ''' <summary>
    ''' Edit-control message: given a zero-based line number in wParam, it returns the character
    ''' index of that line's first character.
    ''' </summary>
    Private Const EM_LINEINDEX As Integer = 187

    ''' <summary>
    ''' Adds one to the zero-based line from EM_LINEFROMCHAR, so the result is 1-based. Passing -1
    ''' makes the control use its own selection, so no index has to be computed here.
    ''' </summary>
    Public Function GetCurrentLine(ByVal oTextBox As TextBox) As Integer
        Return SendMessage(oTextBox.Handle, EM_LINEFROMCHAR, -1, 0) + 1
    End Function

    Public Function GetCurrentCol(ByVal oTextBox As System.Windows.Forms.TextBox) As Integer
        With oTextBox
            Return .SelectionStart - SendMessage(.Handle, EM_LINEINDEX, GetCurrentLine(oTextBox) - 1, 0) + 1
        End With
    End Function


    ''' <summary>
    ''' Public fields in a module are visible to the whole program and keep their values for as long
    ''' as it runs.
    ''' </summary>
    Public bolEigenschaften1 As Integer = 0
    Public bolEigenschaften2 As Integer = 0
    Public bolEigenschaften3 As Integer = 0
    Public bolEigenschaften4 As Integer = 0
    Public bolColor As Integer = 0
    ''' <summary>
    ''' Pi is computed at start-up, because atan(1) is pi/4.
    ''' </summary>
    Public PI As Double = 4 * Math.Atan(1)
    ''' <summary>
    ''' Declared without a type, so the elements are Object. VB upper bounds are inclusive, so this
    ''' array holds 131 by 27 entries.
    ''' </summary>
    Public arrEl(130, 26)
    ''' <summary>
    ''' Inclusive bounds give 301 by 2 entries here and 601 by 2 in arrFKTP.
    ''' </summary>
    Public arrFKT(300, 1)
    Public arrFKTP(600, 1)
    Public DatenanzahlX As Double = 0
    Public DatensummeX As Double = 0
    Public QuadratsummeX As Double = 0
    Public VarianzX As Double = 0
    Public StandardabweichungX As Double = 0
    Public MittelwertX As Double = 0
    Public DatenanzahlY As Double = 0
    Public DatensummeY As Double = 0
    Public QuadratsummeY As Double = 0
    Public VarianzY As Double = 0
    Public StandardabweichungY As Double = 0
    Public MittelwertY As Double = 0
    ''' <summary>
    ''' With inclusive bounds, arrX and arrY each hold 8 by 201 entries and arrXY holds 20 by 201.
    ''' </summary>
    Public arrX(7, 200)
    Public arrY(7, 200)
    Public arrXY(19, 200)
    Public dSTOPlus As Double
    Public dSTOMinus As Double
    Public dSTOMal As Double
    Public dSTODurch As Double
    Public dSTOHoch As Double
    Public dSTOGes As Double
    Public bolReloadXY As Boolean
    Public flgErgebnis As Integer
    Public flgKomma As Integer
    Public colNewPublic As System.Drawing.Color
    Public dLR As Double
    Public dRR As Double
    Public dOR As Double
    Public dUR As Double
    Public dGT As Long
    Public dGH As Long
    Public dGL As Long
    Public dGW As Long
    Public dAX As Double
    Public dAY As Double
    Public X0 As Long
    Public Y0 As Long
    Public AHC As System.Drawing.Color
    Public DateinameX As String
    Public DateinameY As String
    Public DatenanzahlXY As Integer
    Public SInnProduktXY As Double
    Public BX As Double
    Public BY As Double
    Public AX As Double
    Public AY As Double
    Public DateinameXY As String
    Public RGX As String
    Public RGY As String
    Public KoRelKoXY As Double
    Public bXYXY As String
    Public iA As Integer
    Public dA10 As Double
    Public dA11 As Double
    Public dA12 As Double
    Public dA13 As Double
    Public dA14 As Double
    Public dA15 As Double
    Public dB10 As Double
    Public dB11 As Double
    Public dB12 As Double
    Public dB13 As Double
    Public dB14 As Double
    Public dB15 As Double
    Public dB16 As Double
    Public dC10 As Double
    Public dC11 As Double
    Public dC12 As Double
    Public dC13 As Double
    Public dC14 As Double
    Public dC15 As Double
    Public dC16 As Double
    Public dA20 As Double
    Public dA21 As Double
    Public dA22 As Double
    Public dA23 As Double
    Public dA24 As Double
    Public dA25 As Double
    Public dB20 As Double
    Public dB21 As Double
    Public dB22 As Double
    Public dB23 As Double
    Public dB24 As Double
    Public dB25 As Double
    Public dB26 As Double
    Public dC20 As Double
    Public dC21 As Double
    Public dC22 As Double
    Public dC23 As Double
    Public dC24 As Double
    Public dC25 As Double
    Public dC26 As Double
    Public dA30 As Double
    Public dA31 As Double
    Public dA32 As Double
    Public dA33 As Double
    Public dA34 As Double
    Public dA35 As Double
    Public dB30 As Double
    Public dB31 As Double
    Public dB32 As Double
    Public dB33 As Double
    Public dB34 As Double
    Public dB35 As Double
    Public dB36 As Double
    Public dC30 As Double
    Public dC31 As Double
    Public dC32 As Double
    Public dC33 As Double
    Public dC34 As Double
    Public dC35 As Double
    Public dC36 As Double
    Public dA40 As Double
    Public dA41 As Double
    Public dA42 As Double
    Public dA43 As Double
    Public dA44 As Double
    Public dA45 As Double
    Public dB40 As Double
    Public dB41 As Double
    Public dB42 As Double
    Public dB43 As Double
    Public dB44 As Double
    Public dB45 As Double
    Public dB46 As Double
    Public dC40 As Double
    Public dC41 As Double
    Public dC42 As Double
    Public dC43 As Double
    Public dC44 As Double
    Public dC45 As Double
    Public dC46 As Double
    Public dA50 As Double
    Public dA51 As Double
    Public dA52 As Double
    Public dA53 As Double
    Public dA54 As Double
    Public dA55 As Double
    Public dB50 As Double
    Public dB51 As Double
    Public dB52 As Double
    Public dB53 As Double
    Public dB54 As Double
    Public dB55 As Double
    Public dB56 As Double
    Public dC50 As Double
    Public dC51 As Double
    Public dC52 As Double
    Public dC53 As Double
    Public dC54 As Double
    Public dC55 As Double
    Public dC56 As Double
    Public dA60 As Double
    Public dA61 As Double
    Public dA62 As Double
    Public dA63 As Double
    Public dA64 As Double
    Public dA65 As Double
    Public dB60 As Double
    Public dB61 As Double
    Public dB62 As Double
    Public dB63 As Double
    Public dB64 As Double
    Public dB65 As Double
    Public dB66 As Double
    Public dC60 As Double
    Public dC61 As Double
    Public dC62 As Double
    Public dC63 As Double
    Public dC64 As Double
    Public dC65 As Double
    Public dC66 As Double
    Public ZeiA As Integer
    Public ZeiB As Integer
    Public SpA As Integer
    Public SpB As Integer
 

    ''' <summary>
    ''' Pipe-separated list of the digits, operators, parentheses and three-letter function names
    ''' that a formula may contain.
    ''' </summary>
    Public Muster As String = "0|1|2|3|4|5|6|7|8|9|.|-|+|*|/|(|)|^|ABS|SGN|FIX|INT|SQR|SIN|COS|TAN|ATN|LOG|EXP"


    ''' <summary>
    ''' Filters one typed character for a decimal number written with a comma. It returns the code
    ''' to keep, or 0 to drop it, judged against the box's current text sText. Only digits, one
    ''' comma and one minus sign pass. Anything else, including backspace (8), becomes 0.
    ''' </summary>
    Public Function InputZahlenUndKomma(ByVal iTaste As Integer, ByVal sText As String) As Integer
        If iTaste = 46 Then iTaste = 44 'zulässiges Punkt-Komma abfangen und verwandeln

        ' After the point has been mapped to a comma, the range 44 to 57 without 46 and 47 leaves
        ' the comma (44), the minus (45) and the digits 48 to 57.
        If iTaste > 43 And iTaste < 58 And iTaste <> 46 And iTaste <> 47 Then

            iTaste = iTaste

        Else : iTaste = 0
        End If

        'abfangen zweites oder mehrere auftretende Kommata sowie Minuszeichen bei mehrfachen Aufruf (NACH DER Reg!)
        If iTaste = 44 And InStr(1, sText, ",", Microsoft.VisualBasic.CompareMethod.Binary) > 0 Then
            ' Example: with sText "3,1" and '.' typed, 46 becomes 44, a comma is found in sText,
            ' and 0 is returned.
            iTaste = 0
        End If

        ' The minus check searches all of sText, not only its start, so a second minus is refused
        ' wherever the caret stands.
        If iTaste = 45 And InStr(1, sText, "-", Microsoft.VisualBasic.CompareMethod.Binary) > 0 Then
            iTaste = 0
        End If

        Return iTaste
    End Function

    ''' <summary>
    ''' Counterpart of InputZahlenUndKomma for a point as decimal separator. A typed comma is turned
    ''' into a point, and only digits, one point and one minus pass.
    ''' </summary>
    Public Function InputZahlenUndPunkt(ByVal iTaste As Integer, ByVal sText As String) As Integer
        If iTaste = 44 Then iTaste = 46 'zulässiges Punkt-Komma abfangen und verwandeln

        ' This leaves the minus (45), the point (46) and the digits 48 to 57.
        If iTaste > 43 And iTaste < 58 And iTaste <> 44 And iTaste <> 47 Then

            iTaste = iTaste

        Else : iTaste = 0
        End If

        'abfangen zweites oder mehrere auftretende Punkte sowie Minuszeichen bei mehrfachen Aufruf (NACH DER Reg!)
        If iTaste = 46 And InStr(1, sText, ".", Microsoft.VisualBasic.CompareMethod.Binary) > 0 Then
            ' Example: with sText "2.5" and ',' typed, the key becomes 46, a point is found, and
            ' the result is 0.
            iTaste = 0
        End If

        If iTaste = 45 And InStr(1, sText, "-", Microsoft.VisualBasic.CompareMethod.Binary) > 0 Then
            iTaste = 0
        End If

        Return iTaste
    End Function

    ''' <summary>
    ''' Filters a typed character for a formula. It returns the code to keep or 0 to drop it, and it
    ''' turns lowercase letters into uppercase, so the case-sensitive uppercase patterns in
    ''' MultiplikationszeichenEinfuegen can match.
    ''' </summary>
    Public Function InputVBScript(ByVal iTaste As Integer) As Integer

        Dim Taste As String, sChar As String

        ' Backspace and the control codes 3 and 22 (Ctrl+C and Ctrl+V) are returned before any
        ' mapping, so editing and clipboard keys keep working.
        If iTaste = 8 Then
            Return iTaste
        ElseIf iTaste = 3 Or iTaste = 22 Then
            Return iTaste
        End If

        ' A point becomes a comma, which the Select below accepts.
        If iTaste = 46 Then iTaste = 44 'zulässiges Punkt-Komma abfangen und verwandeln
        Taste = Chr(iTaste)

        ' A Case with an empty body leaves iTaste unchanged. Digits, comma, signs, operators,
        ' parentheses, space and the listed uppercase letters therefore pass as typed, and any
        ' other character reaches Case Else and becomes 0.
        Select Case Taste
            Case Is = "0"
                iTaste = iTaste
            Case Is = "1"
            Case Is = "2"
            Case Is = "3"
            Case Is = "4"
            Case Is = "5"
            Case Is = "6"
            Case Is = "7"
            Case Is = "8"
            Case Is = "9"
            Case Is = "0"
            Case Is = ","
            Case Is = "-"
            Case Is = "+"
            Case "*"
            Case "/"
            Case "^"
            Case "A"
            ' Subtracting 32 maps a lowercase ASCII letter to its uppercase form, for example 'a'
            ' (97) to 'A' (65). The same step follows each allowed lowercase letter.
            Case "a" : iTaste = iTaste - 32
            Case "B"
            Case "b" : iTaste = iTaste - 32
            Case "C"
            Case "c" : iTaste = iTaste - 32
            Case "D"
            Case "d" : iTaste = iTaste - 32
            Case "E"
            Case "e" : iTaste = iTaste - 32
            Case "F"
            Case "f" : iTaste = iTaste - 32
            Case "G"
            Case "g" : iTaste = iTaste - 32
            Case "I"
            Case "i" : iTaste = iTaste - 32
            Case "L"
            Case "l" : iTaste = iTaste - 32
            Case "N"
            Case "n" : iTaste = iTaste - 32
            Case "O"
            Case "o" : iTaste = iTaste - 32
            Case "P"
            Case "p" : iTaste = iTaste - 32
            Case "Q"
            Case "q" : iTaste = iTaste - 32
            Case "R"
            Case "r" : iTaste = iTaste - 32
            Case "S"
            Case "s" : iTaste = iTaste - 32
            Case "T"
            Case "t" : iTaste = iTaste - 32
            Case "X"
            Case "x" : iTaste = iTaste - 32

            Case "("
            Case ")"
            Case " "
            Case Else : iTaste = 0
        End Select

        If iTaste = 0 Then
            Return 0
        Else : Return iTaste
        End If
    End Function

    ''' <summary>
    ''' Appends sChar to the end of the text box paired with each checked radio button on the
    ''' default frmFunktionen instance. The caret position is ignored. Each If is tested on its own,
    ''' so every checked button's box receives the character. Declared without a return type, the
    ''' function returns Nothing.
    ''' </summary>
    Public Function NebentastaturSchreiben(ByVal sChar As String)
        If frmFunktionen.rbA.Checked = True Then frmFunktionen.txtPA.Text = frmFunktionen.txtPA.Text + sChar
        If frmFunktionen.rbB.Checked = True Then frmFunktionen.txtPB.Text = frmFunktionen.txtPB.Text + sChar
        If frmFunktionen.rbC.Checked = True Then frmFunktionen.txtPC.Text = frmFunktionen.txtPC.Text + sChar
        If frmFunktionen.rbD.Checked = True Then frmFunktionen.txtPD.Text = frmFunktionen.txtPD.Text + sChar
        If frmFunktionen.rbF.Checked = True Then frmFunktionen.txtPF.Text = frmFunktionen.txtPF.Text + sChar
        If frmFunktionen.rbG.Checked = True Then frmFunktionen.txtPG.Text = frmFunktionen.txtPG.Text + sChar
        If frmFunktionen.rbX.Checked = True Then frmFunktionen.txtX.Text = frmFunktionen.txtX.Text + sChar
    End Function

    ''' <summary>
    ''' Same append pattern for frmParameter, whose text boxes carry a trailing p in their names.
    ''' </summary>
    Public Function NebentastaturSchreibenP(ByVal sChar As String)
        If frmParameter.rbA.Checked = True Then frmParameter.txtPAp.Text = frmParameter.txtPAp.Text + sChar
        If frmParameter.rbB.Checked = True Then frmParameter.txtPBp.Text = frmParameter.txtPBp.Text + sChar
        If frmParameter.rbC.Checked = True Then frmParameter.txtPCp.Text = frmParameter.txtPCp.Text + sChar
        If frmParameter.rbD.Checked = True Then frmParameter.txtPDp.Text = frmParameter.txtPDp.Text + sChar
        If frmParameter.rbF.Checked = True Then frmParameter.txtPFp.Text = frmParameter.txtPFp.Text + sChar
        If frmParameter.rbG.Checked = True Then frmParameter.txtPGp.Text = frmParameter.txtPGp.Text + sChar
    End Function

    ''' <summary>
    ''' Same pattern for frmIntegral, with two more targets: rbOG appends to txtX1 and rbUG appends
    ''' to txtX0.
    ''' </summary>
    Public Function NebentastaturSchreibenIntegral(ByVal sChar As String)
        If frmIntegral.rbA.Checked = True Then frmIntegral.txtPA.Text = frmIntegral.txtPA.Text + sChar
        If frmIntegral.rbB.Checked = True Then frmIntegral.txtPB.Text = frmIntegral.txtPB.Text + sChar
        If frmIntegral.rbC.Checked = True Then frmIntegral.txtPC.Text = frmIntegral.txtPC.Text + sChar
        If frmIntegral.rbD.Checked = True Then frmIntegral.txtPD.Text = frmIntegral.txtPD.Text + sChar
        If frmIntegral.rbF.Checked = True Then frmIntegral.txtPF.Text = frmIntegral.txtPF.Text + sChar
        If frmIntegral.rbG.Checked = True Then frmIntegral.txtPG.Text = frmIntegral.txtPG.Text + sChar
        If frmIntegral.rbX.Checked = True Then frmIntegral.txtX.Text = frmIntegral.txtX.Text + sChar

        If frmIntegral.rbOG.Checked = True Then frmIntegral.txtX1.Text = frmIntegral.txtX1.Text + sChar
        If frmIntegral.rbUG.Checked = True Then frmIntegral.txtX0.Text = frmIntegral.txtX0.Text + sChar
    End Function

    ''' <summary>
    ''' Same append pattern for the text boxes of frmLogarithmus.
    ''' </summary>
    Public Function NebentastaturSchreibenLog(ByVal sChar As String)
        If frmLogarithmus.rbA.Checked = True Then frmLogarithmus.txtPA.Text = frmLogarithmus.txtPA.Text + sChar
        If frmLogarithmus.rbB.Checked = True Then frmLogarithmus.txtPB.Text = frmLogarithmus.txtPB.Text + sChar
        If frmLogarithmus.rbC.Checked = True Then frmLogarithmus.txtPC.Text = frmLogarithmus.txtPC.Text + sChar
        If frmLogarithmus.rbD.Checked = True Then frmLogarithmus.txtPD.Text = frmLogarithmus.txtPD.Text + sChar
        If frmLogarithmus.rbF.Checked = True Then frmLogarithmus.txtPF.Text = frmLogarithmus.txtPF.Text + sChar
        If frmLogarithmus.rbG.Checked = True Then frmLogarithmus.txtPG.Text = frmLogarithmus.txtPG.Text + sChar
        If frmLogarithmus.rbX.Checked = True Then frmLogarithmus.txtX.Text = frmLogarithmus.txtX.Text + sChar
    End Function
    ''' <summary>
    ''' Checks a formula in two stages: first the parentheses are counted, then every allowed token
    ''' is deleted, and whatever is left over is unknown text. The function returns "OK", the
    ''' bracket message, or the error text after showing the leftover in a message box.
    ''' </summary>
    Public Function Formeltest(ByVal Formel As String, ByVal Muster As String) As String
        Dim zKL As Integer = 0 : Dim zKR As Integer = 0 : Dim sI As String
        ' Only the totals of '(' and ')' are compared, not their order.
        For n = 1 To Len(Formel)
            If Mid(Formel, n, 1) = "(" Then zKL = zKL + 1
            If Mid(Formel, n, 1) = ")" Then zKR = zKR + 1
        Next
        If zKL <> zKR Then Return "Klammerpaare überprüfen"

        ' Assigning to the function name sets the return value, so reaching the end without an
        ' error returns "OK".
        Formeltest = "OK"

        ' Uppercasing first lets lowercase input match the uppercase tokens below.
        Formel = UCase(Formel)

        Formel = Replace(Formel, " ", "")

        ' Function names are removed together with their opening parenthesis, before lone
        ' parentheses are stripped, so their letters never reach the final leftover test.
        Formel = Replace(Formel, "SIN(", "")
        Formel = Replace(Formel, "COS(", "")
        Formel = Replace(Formel, "ATN(", "")
        Formel = Replace(Formel, "TAN(", "")
        Formel = Replace(Formel, "SGN(", "")
        Formel = Replace(Formel, "SQR(", "")
        Formel = Replace(Formel, "INT(", "")
        Formel = Replace(Formel, "FIX(", "")
        Formel = Replace(Formel, "ABS(", "")
        Formel = Replace(Formel, "EXP(", "")
        Formel = Replace(Formel, "LOG(", "")

        ' A variable counts as allowed only in the form "(X)", "(A)" and so on, and a bare letter
        ' stays behind. Example: "2*(x) + sin(3)" becomes "2*(X)+SIN(3)", then "2*(X)+3)", then
        ' "2*+3)", then "23", and finally "", so "OK" is returned.
        Formel = Replace(Formel, "(X)", "")
        Formel = Replace(Formel, "(A)", "")
        Formel = Replace(Formel, "(B)", "")
        Formel = Replace(Formel, "(C)", "")
        Formel = Replace(Formel, "(D)", "")
        Formel = Replace(Formel, "(E)", "")
        Formel = Replace(Formel, "(F)", "")
        Formel = Replace(Formel, "(G)", "")

        Formel = Replace(Formel, "(PI)", "")

        ' Operators and the point are removed only after the tokens that contain parentheses.
        ' Stripping '(' earlier would break the "(X)" and "(PI)" matches.
        Formel = Replace(Formel, "^", "")
        Formel = Replace(Formel, ".", "")
        Formel = Replace(Formel, "-", "")
        Formel = Replace(Formel, "+", "")
        Formel = Replace(Formel, "/", "")
        Formel = Replace(Formel, "*", "")
        Formel = Replace(Formel, "(", "")
        Formel = Replace(Formel, ")", "")

        Formel = Replace(Formel, "0", "")
        Formel = Replace(Formel, "1", "")
        Formel = Replace(Formel, "2", "")
        Formel = Replace(Formel, "3", "")
        Formel = Replace(Formel, "4", "")
        Formel = Replace(Formel, "5", "")
        Formel = Replace(Formel, "6", "")
        Formel = Replace(Formel, "7", "")
        Formel = Replace(Formel, "8", "")
        Formel = Replace(Formel, "9", "")

        ' Any rest that is not empty, for example "Q" left from "2Q", is shown to the user, and
        ' the error text is returned.
        If Formel <> "" Then MsgBox("Formel enthält Fehler" & vbNewLine & Formel) : Return "Formel enthält Fehler"
    End Function

    ''' <summary>
    ''' Inserts the '*' of implied multiplication, so "2SIN(X)" becomes "2*SIN(X)" and "(A)(B)"
    ''' becomes "(A)*(B)". Replace compares case-sensitively by default, so the formula must already
    ''' be uppercase. After ')' the rules cover a digit, '(' or one of the letters A, C, E, F, I, S,
    ''' T, L. After a digit they cover '(' or one of those letters.
    ''' </summary>
    Public Function MultiplikationszeichenEinfuegen(ByVal Formel As String) As String

        Formel = Replace(Formel, ")A", ")*A")
        Formel = Replace(Formel, ")C", ")*C")
        Formel = Replace(Formel, ")E", ")*E")
        Formel = Replace(Formel, ")F", ")*F")
        Formel = Replace(Formel, ")I", ")*I")
        Formel = Replace(Formel, ")S", ")*S")
        Formel = Replace(Formel, ")T", ")*T")
        Formel = Replace(Formel, ")L", ")*L")
        Formel = Replace(Formel, ")(", ")*(")

        ' A digit followed by '(' gets a star, so "3(X)" becomes "3*(X)".
        Formel = Replace(Formel, "0(", "0*(")
        Formel = Replace(Formel, "1(", "1*(")
        Formel = Replace(Formel, "2(", "2*(")
        Formel = Replace(Formel, "3(", "3*(")
        Formel = Replace(Formel, "4(", "4*(")
        Formel = Replace(Formel, "5(", "5*(")
        Formel = Replace(Formel, "6(", "6*(")
        Formel = Replace(Formel, "7(", "7*(")
        Formel = Replace(Formel, "8(", "8*(")
        Formel = Replace(Formel, "9(", "9*(")

        ' A ')' followed by a digit gets a star, so "(A)2" becomes "(A)*2".
        Formel = Replace(Formel, ")0", ")*0")
        Formel = Replace(Formel, ")1", ")*1")
        Formel = Replace(Formel, ")2", ")*2")
        Formel = Replace(Formel, ")3", ")*3")
        Formel = Replace(Formel, ")4", ")*4")
        Formel = Replace(Formel, ")5", ")*5")
        Formel = Replace(Formel, ")6", ")*6")
        Formel = Replace(Formel, ")7", ")*7")
        Formel = Replace(Formel, ")8", ")*8")
        Formel = Replace(Formel, ")9", ")*9")

        Formel = Replace(Formel, ")(", ")*(")

        ' A digit followed by one of the listed letters gets a star, so "4SQR(X)" becomes
        ' "4*SQR(X)". Each Replace changes all matches in one pass.
        Formel = Replace(Formel, "0A", "0*A")
        Formel = Replace(Formel, "0C", "0*C")
        Formel = Replace(Formel, "0E", "0*E")
        Formel = Replace(Formel, "0F", "0*F")
        Formel = Replace(Formel, "0I", "0*I")
        Formel = Replace(Formel, "0S", "0*S")
        Formel = Replace(Formel, "0T", "0*T")
        Formel = Replace(Formel, "0L", "0*L")

        Formel = Replace(Formel, "1A", "1*A")
        Formel = Replace(Formel, "1C", "1*C")
        Formel = Replace(Formel, "1E", "1*E")
        Formel = Replace(Formel, "1F", "1*F")
        Formel = Replace(Formel, "1I", "1*I")
        Formel = Replace(Formel, "1S", "1*S")
        Formel = Replace(Formel, "1T", "1*T")
        Formel = Replace(Formel, "1L", "1*L")

        Formel = Replace(Formel, "2A", "2*A")
        Formel = Replace(Formel, "2C", "2*C")
        Formel = Replace(Formel, "2E", "2*E")
        Formel = Replace(Formel, "2F", "2*F")
        Formel = Replace(Formel, "2I", "2*I")
        Formel = Replace(Formel, "2S", "2*S")
        Formel = Replace(Formel, "2T", "2*T")
        Formel = Replace(Formel, "2L", "2*L")

        Formel = Replace(Formel, "3A", "3*A")
        Formel = Replace(Formel, "3C", "3*C")
        Formel = Replace(Formel, "3E", "3*E")
        Formel = Replace(Formel, "3F", "3*F")
        Formel = Replace(Formel, "3I", "3*I")
        Formel = Replace(Formel, "3S", "3*S")
        Formel = Replace(Formel, "3T", "3*T")
        Formel = Replace(Formel, "3L", "3*L")

        Formel = Replace(Formel, "4A", "4*A")
        Formel = Replace(Formel, "4C", "4*C")
        Formel = Replace(Formel, "4E", "4*E")
        Formel = Replace(Formel, "4F", "4*F")
        Formel = Replace(Formel, "4I", "4*I")
        Formel = Replace(Formel, "4S", "4*S")
        Formel = Replace(Formel, "4T", "4*T")
        Formel = Replace(Formel, "4L", "4*L")

        Formel = Replace(Formel, "5A", "5*A")
        Formel = Replace(Formel, "5C", "5*C")
        Formel = Replace(Formel, "5E", "5*E")
        Formel = Replace(Formel, "5F", "5*F")
        Formel = Replace(Formel, "5I", "5*I")
        Formel = Replace(Formel, "5S", "5*S")
        Formel = Replace(Formel, "5T", "5*T")
        Formel = Replace(Formel, "5L", "5*L")

        Formel = Replace(Formel, "6A", "6*A")
        Formel = Replace(Formel, "6C", "6*C")
        Formel = Replace(Formel, "6E", "6*E")
        Formel = Replace(Formel, "6F", "6*F")
        Formel = Replace(Formel, "6I", "6*I")
        Formel = Replace(Formel, "6S", "6*S")
        Formel = Replace(Formel, "6T", "6*T")
        Formel = Replace(Formel, "6L", "6*L")

        Formel = Replace(Formel, "7A", "7*A")
        Formel = Replace(Formel, "7C", "7*C")
        Formel = Replace(Formel, "7E", "7*E")
        Formel = Replace(Formel, "7F", "7*F")
        Formel = Replace(Formel, "7I", "7*I")
        Formel = Replace(Formel, "7S", "7*S")
        Formel = Replace(Formel, "7T", "7*T")
        Formel = Replace(Formel, "7L", "7*L")

        Formel = Replace(Formel, "8A", "8*A")
        Formel = Replace(Formel, "8C", "8*C")
        Formel = Replace(Formel, "8E", "8*E")
        Formel = Replace(Formel, "8F", "8*F")
        Formel = Replace(Formel, "8I", "8*I")
        Formel = Replace(Formel, "8S", "8*S")
        Formel = Replace(Formel, "8T", "8*T")
        Formel = Replace(Formel, "8L", "8*L")

        Formel = Replace(Formel, "9A", "9*A")
        Formel = Replace(Formel, "9C", "9*C")
        Formel = Replace(Formel, "9E", "9*E")
        Formel = Replace(Formel, "9F", "9*F")
        Formel = Replace(Formel, "9I", "9*I")
        Formel = Replace(Formel, "9S", "9*S")
        Formel = Replace(Formel, "9T", "9*T")
        Formel = Replace(Formel, "9L", "9*L")

        Return Formel
    End Function

    ''' <summary>
    ''' Converts binary to octal by way of decimal. BinDez gives a decimal string, CLng turns it
    ''' into a Long, and the Long is assigned back to the string for DezOct. Example: "1010" gives
    ''' 10, then "12".
    ''' </summary>
    Public Function BinOct(ByVal Zahl As String) As String
        Dim iDez As Long
        iDez = CLng(BinDez(Zahl))
        Zahl = iDez
        Return DezOct(Zahl)
    End Function

    ''' <summary>
    ''' Converts binary to hex through BinDez and DezHex, for example "11111111" to "255" to "FF".
    ''' </summary>
    Public Function BinHex(ByVal Zahl As String) As String
        Dim iDez As String : Dim sDez As String : Dim sHex As String : Dim n As Integer
        sDez = BinDez(Zahl)
        iDez = sDez
        Return DezHex(iDez)
    End Function

#Region "Umwandlungen"

    ''' <summary>
    ''' Writes a decimal integer in binary. It first finds the highest power of two not above the
    ''' value. Then, for each power from there down to 2^0, it emits the quotient digit and
    ''' subtracts that place's value.
    ''' </summary>
    Public Function DezBin(ByVal Zahl As String) As String
        Dim nExponent As Long : Dim nNewZahl As Long : Dim sNewZahl As Long : Dim nDez As Long
        Dim n As Long
        nDez = CLng(Zahl)

        DezBin = ""
        n = 0
        ' Searches for the first n with 2^n greater than the value, over exponents 0 to 60. For 0
        ' or a negative value the search stops at n = 0, the exponent becomes -1, the digit loop
        ' does not run, and the result is empty.
        For n = 0 To 60
            nNewZahl = 2 ^ n
            If nNewZahl > nDez Then
                nExponent = n - 1
                Exit For
            End If
        Next
        ' Example for 5: 2^3 = 8 is the first power above 5, so places 2, 1 and 0 give Int(5/4) =
        ' 1 with rest 1, then Int(1/2) = 0, then Int(1/1) = 1, which makes "101".
        For n = nExponent To 0 Step -1
            ' sNewZahl is declared Long, so the trimmed digit text becomes a number here and turns
            ' back into text in the concatenation.
            sNewZahl = Trim(Str(Int(nDez / 2 ^ n)))
            DezBin = DezBin & sNewZahl
            nDez = nDez - CInt(sNewZahl) * 2 ^ n
        Next
    End Function

    ''' <summary>
    ''' Uses the same place-value method in base 16. The remaining value is kept in the string Zahl
    ''' and read again with CDbl at each step.
    ''' </summary>
    Public Function DezHex(ByVal Zahl As String) As String
        Dim nExponent As Long : Dim nNewZahl As Long : Dim sNewZahl As String
        Dim nDez As Long
        Dim sRest As String = "" : Dim sH As String
        Dim n As Long

        sH = ""
        n = 0
        For n = 0 To 60
            nNewZahl = 16 ^ n
            If nNewZahl > CLng(Zahl) Then
                nExponent = n - 1
                Exit For
            End If
        Next
        n = nExponent
        For n = nExponent To 0 Step -1
            nDez = Trim(Str(Int(CDbl(Zahl) / 16 ^ n)))
            ' Digits 10 to 15 are written as A to F. Example for 255: 16^2 = 256 is the first
            ' power above it, so Int(255/16) gives 15 ("F") with rest 15, then 15 gives "F" again,
            ' which makes "FF".
            If CByte(nDez) > 9 Then
                If nDez = "10" Then sRest = "A"
                If nDez = "11" Then sRest = "B"
                If nDez = "12" Then sRest = "C"
                If nDez = "13" Then sRest = "D"
                If nDez = "14" Then sRest = "E"
                If nDez = "15" Then sRest = "F"
            Else : sRest = nDez
            End If
            sH = sH & sRest
            ' Subtracting this place's value means the next, lower place sees only the remainder.
            Zahl = CDbl(Zahl) - CInt(nDez) * 16 ^ n
        Next
        DezHex = sH
    End Function

    ''' <summary>
    ''' Base-8 form of DezBin. Example for 8: 8^1 = 8 is not above 8 but 8^2 = 64 is, so places 1
    ''' and 0 give "1" and "0", which makes "10". An input of 0 gives an empty string.
    ''' </summary>
    Public Function DezOct(ByVal Zahl As String) As String
        Dim nExponent As Long : Dim nNewZahl As Long : Dim sNewZahl As String
        Dim nDez As Long
        Dim sOct As String
        Dim n As Long

        nDez = CLng(Zahl)

        DezOct = ""
        n = 0
        For n = 0 To 60
            nNewZahl = 8 ^ n
            If nNewZahl > nDez Then
                nExponent = n - 1
                Exit For
            End If
        Next
        For n = nExponent To 0 Step -1
            sNewZahl = Trim(Str(Int(nDez / 8 ^ n)))
            DezOct = DezOct + sNewZahl
            nDez = nDez - CInt(sNewZahl) * 8 ^ n
        Next

    End Function

    ''' <summary>
    ''' Adds each digit times 2 raised to its place, counted from the right, so "1011" gives 8 + 0 +
    ''' 2 + 1 = 11. An empty string gives "0", and a character that CInt cannot read raises an
    ''' exception.
    ''' </summary>
    Public Function BinDez(ByVal Zahl As String) As String
        Dim lLen As Long : Dim iDez As Long : Dim i As Long
        Dim n As Long

        lLen = Len(Zahl)
        iDez = 0
        For n = 1 To lLen
            iDez = iDez + CInt(Mid(Zahl, n, 1)) * (2 ^ (lLen - n))
        Next
        Return CStr(iDez)
    End Function

    ''' <summary>
    ''' Characters with codes below 58 are taken as digits and lose 48. All others lose 55, so 'A'
    ''' (65) maps to 10 and 'F' to 15, which fits uppercase letters. Example: "1F" gives 1*16 + 15 =
    ''' 31.
    ''' </summary>
    Public Function HexDez(ByVal Zahl As String) As String
        Dim lLen As Long : Dim iDez As Long : Dim Stelle As String : Dim byteDez As Long
        Dim n As Long
        lLen = Len(Zahl)
        iDez = 0
        For n = 1 To lLen
            Stelle = CStr(Mid(Zahl, n, 1))
            If Asc(Stelle) < 58 Then
                byteDez = Asc(Stelle) - 48
            Else : byteDez = Asc(Stelle) - 55
            End If
            iDez = iDez + byteDez * (16 ^ (lLen - n))
        Next
        Return CStr(iDez)
    End Function

    ''' <summary>
    ''' Octal form of BinDez: "17" gives 1*8 + 7 = 15.
    ''' </summary>
    Public Function OctDez(ByVal Zahl As String) As String
        Dim lLen As Long : Dim iDez As Long : Dim i As Long
        Dim n As Long
        lLen = Len(Zahl)
        iDez = 0
        For n = 1 To lLen
            iDez = iDez + CInt(Mid(Zahl, n, 1)) * (8 ^ (lLen - n))
        Next
        Return CStr(iDez)
    End Function

    ''' <summary>
    ''' Converts octal to hex through the decimal string from OctDez, for example "377" to "255" to
    ''' "FF".
    ''' </summary>
    Public Function OctHex(ByVal Zahl As String) As String
        Dim iDez As String : Dim sDez As String : Dim sHex As String : Dim n As Integer
        sDez = OctDez(Zahl)
        iDez = sDez
        OctHex = DezHex(iDez)
    End Function

    ''' <summary>
    ''' Converts octal to binary through decimal, for example "12" to "10" to "1010".
    ''' </summary>
    Public Function OctBin(ByVal Zahl As String) As String
        Dim iDez As String : Dim sDez As String : Dim sBin As String
        sDez = OctDez(Zahl)
        iDez = sDez
        OctBin = DezBin(iDez)
    End Function

    ''' <summary>
    ''' Converts hex to octal through decimal, for example "1F" to "31" to "37".
    ''' </summary>
    Public Function HexOct(ByVal Zahl As String) As String
        Dim iDez As String : Dim sDez As String : Dim sHex As String : Dim n As Integer
        sDez = HexDez(Zahl)
        iDez = sDez
        HexOct = DezOct(iDez)
    End Function

    ''' <summary>
    ''' Converts hex to binary. The decimal string becomes a Long and is passed to DezBin as text,
    ''' for example "A" to 10 to "1010".
    ''' </summary>
    Public Function HexBin(ByVal Zahl As String) As String
        Dim iDez As Long : Dim sDez As String
        Dim n As Integer
        sDez = HexDez(Zahl)
        iDez = CLng(sDez)
        HexBin = DezBin(iDez)
    End Function

#End Region

    ''' <summary>
    ''' Filters a typed character for a signed decimal number with a comma. Special cases are
    ''' reported above 1000, as 1000 plus the key code (1043, 1044, 1045) or 1000 itself for
    ''' backspace. An accepted digit or comma comes back as its code and a refused key as 0. The
    ''' checks run in order, and the first one that applies decides.
    ''' </summary>
    Public Function GueltigeZeichen(ByVal sKey As Integer, ByVal sText As String)

        'Fehlermeldungen stets als Parameter > 1000!

        If sKey = 3 Or sKey = 22 Then Return sKey

        ' A point is handled as a comma.
        If sKey = 46 Then sKey = 44

        ' A second comma becomes 0 here and is then dropped by Case Else.
        If InStr(1, sText, ",", Microsoft.VisualBasic.CompareMethod.Binary) > 0 And sKey = 44 Then sKey = 0

        If sText = "" And sKey = 44 Then Return 1044 'führendes Komma melden

        ' Backspace on empty text is not caught here; it ends as 0 through Case Else.
        If sKey = 8 And sText <> "" Then Return 1000 'Backspace als Steuerzeichen durchlassen

        ' A sign is refused when the text already holds '+' or '-'. Otherwise the next two checks
        ' report it, '-' as 1045 and '+' as 1043, so a sign never comes back as its plain code.
        If (InStr(1, sText, "-", Microsoft.VisualBasic.CompareMethod.Binary) > 0 Or InStr(1, sText, "+", Microsoft.VisualBasic.CompareMethod.Binary) > 0) And sKey = 45 Then Return 0
        If (InStr(1, sText, "+", Microsoft.VisualBasic.CompareMethod.Binary) > 0 Or InStr(1, sText, "-", Microsoft.VisualBasic.CompareMethod.Binary) > 0) And sKey = 43 Then Return 0
        If (InStr(1, sText, "-", Microsoft.VisualBasic.CompareMethod.Binary) = 0 Or InStr(1, sText, "+", Microsoft.VisualBasic.CompareMethod.Binary) = 0) And sKey = 45 Then Return 1045
        If (InStr(1, sText, "+", Microsoft.VisualBasic.CompareMethod.Binary) = 0 Or InStr(1, sText, "-", Microsoft.VisualBasic.CompareMethod.Binary) = 0) And sKey = 43 Then Return 1043

        Dim sChar As String

        sChar = CStr(Chr(sKey))

        ' Only digits and a comma that survived the checks above keep their code. Everything else,
        ' including a 0 set earlier, falls to Case Else.
        Select Case sChar
            Case Is = "0"
                sKey = sKey
            Case Is = "1"
            Case Is = "2"
            Case Is = "3"
            Case Is = "4"
            Case Is = "5"
            Case Is = "6"
            Case Is = "7"
            Case Is = "8"
            Case Is = "9"
            Case Is = "0"
            Case Is = ","
            Case Is = "-"
            Case Is = "+"
            Case Else : sKey = 0
        End Select
        Return sKey
    End Function

End Module
