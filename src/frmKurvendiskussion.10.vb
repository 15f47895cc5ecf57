' Turns the coefficients typed into txtA to txtE into the text of a fourth-degree polynomial and
' its first three derivatives, and, given a value in txtP01X, into the cubic obtained by dividing
' out (x - x0). It also solves quadratic and cubic equations, returning the real roots as text
' joined by '|'. GFEinlesen stores the coefficients and derived coefficients in dA to dF, dA1 to
' dD1, dA2 to dC2, dA3, dB3 and hgA to hgD, which are not local and stay set after it returns.
' Each term is built as a signed string piece, the pieces are joined, and four Replace passes
' collapse doubled signs. QuadGlei and KubGlei work only on their arguments and do not touch the
' form's controls.
Partial Public Class frmKurvendiskussion
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Reads A to E as a*x^4+b*x^3+c*x^2+d*x+e; the E value is stored in dF. It fills txtFKT1 to
   ''' txtFKT4 with the function and its derivatives in that order, then fills txtHilfsgleichung
   ''' from the same coefficients.
   ''' </summary>
   Private Sub GFEinlesen()
      On Error GoTo errhandler
      Dim dZahl As Double
      Dim dblMantisse As Double
      Dim dblExponent As Double
      Dim dblM1 As Double
      Dim dx As Double
      Dim dy As Double
      Dim dP01X As Double
      Dim sA As String
      Dim sB As String
      Dim sC As String
      Dim sD As String
      Dim sE As String
      Dim sHA As String
      Dim sHB As String
      Dim sHC As String
      Dim sHD As String
      '
      sA = ""
      sB = ""
      sC = ""
      sD = ""
      sE = ""
      '
      Variable_Loeschen()  'Variablen löschen
      'Prüfung A
      If txtA.Text = "" Then 'Abfrage ob eine Zahl eingegeben wurde
         dA = 0
         sA = ""
      Else
         ' A non-numeric box makes CDbl raise. The handler then ends the routine silently, and
         ' text boxes filled before that keep their new text.
         dA = CDbl(txtA.Text)
         ' A zero A value matches neither test, so sA stays empty and no x^4 term appears. As the
         ' leading term, a positive A gets no '+' in front.
         If dA > 0 Then
            sA = CStr(Format(dA, "0.########"))
            sA = sA & "*(X)^4"
         End If
         If dA < 0 Then
            sA = CStr(Format(dA, "0.########"))
            sA = sA & "*(X)^4"
         End If
      End If
      'Prüfung B
      If txtB.Text = "" Then
         dB = 0
         ' An empty B box leaves a lone '+', which merges with the '+' of the next term through
         ' the '++' replacement below.
         sB = "+"
      Else
         dB = CDbl(txtB.Text)
         If dB > 0 Then
            sB = "+" & CStr(Format(dB, "0.########"))
            sB = sB & "*(X)^3"
         End If
         If dB < 0 Then
            sB = CStr(Format(dB, "-0.########"))
            sB = sB & "*(X)^3"
         End If
      End If
      'Prüfung C
      If txtC.Text = "" Then
         dC = 0
         sC = "+"
      Else
         dC = CDbl(txtC.Text)
         If dC >= 0 Then
            sC = "+" & CStr(Format(dC, "0.########"))
            sC = sC & "*(X)^2"
         End If
         If dC < 0 Then
            sC = CStr(Format(dC, "-0.########"))
            sC = sC & "*(X)^2"
         End If
      End If
      'Prüfung D
      If txtD.Text = "" Then
         dD = 0
         sD = ""
      Else
         dD = CDbl(txtD.Text)
         If dD > 0 Then
            sD = "+" & CStr(Format(dD, "0.########"))
            sD = sD & "*(X)"
         End If
         If dD < 0 Then
            sD = CStr(Format(dD, "-0.########"))
            sD = sD & "*(X)"
         End If
      End If
      'Prüfung E
      If txtE.Text = "" Then
         dF = 0
         sE = ""
      Else
         dF = CDbl(txtE.Text)
         If dF > 0 Then
            sE = "+" & CStr(Format(dF, "0.########"))
         End If
         If dF < 0 Then
            sE = Format(dF, "-0.########")
         End If
      End If
      ' Example: a=1, b empty, c=3, d empty and e=2 give "1*(X)^4" & "+" & "+3*(X)^2" & "" & "+2"
      ' = "1*(X)^4++3*(X)^2+2". The '++' pass turns this into "1*(X)^4+3*(X)^2+2".
      txtFKT1.Text = sA & sB & sC & sD & sE   'Funktion 1 aufbauen
      ' Replace changes every occurrence, so any place where two adjacent pieces both carry a sign
      ' ends up with a single sign.
      txtFKT1.Text = Replace(txtFKT1.Text, "--", "-")
      txtFKT1.Text = Replace(txtFKT1.Text, "++", "+")
      txtFKT1.Text = Replace(txtFKT1.Text, "-+", "-")
      txtFKT1.Text = Replace(txtFKT1.Text, "+-", "-")
      'Funktion 2 bilden
      dA1 = dA * 4
      dB1 = dB * 3
      dC1 = dC * 2
      dD1 = dD * 1
      'Prüfung A1
      If dA1 = 0 Then
         sA = ""
      End If
      If dA1 > 0 Then
         sA = "+" & CStr(Format(dA1, "0.########"))
         sA = sA & "*(X)^3"
      End If
      If dA1 < 0 Then
         sA = "-" & CStr(Format(Math.Abs(dA1), "0.########"))
         sA = sA & "*(X)^3"
      End If
      'Prüfung B1
      If dB1 = 0 Then
         sB = ""
      End If
      If dB1 > 0 Then
         sB = "+" & CStr(Format(dB1, "0.########"))
         sB = sB & "*(X)^2"
      End If
      If dB1 < 0 Then
         sB = "-" & CStr(Format(Math.Abs(dB1), "0.########"))
         sB = sB & "*(X)^2"
      End If
      'Prüfung C1
      If dC1 = 0 Then
         sC = ""
      End If
      If dC1 > 0 Then
         sC = "+" & CStr(Format(dC1, "#.########"))
         sC = sC & "*(X)"
      End If
      If dC1 < 0 Then
         sC = "-" & CStr(Format(Math.Abs(dC1), "0.########"))
         sC = sC & "*(X)"
      End If
      'Prüfung D1
      If dD1 = 0 Then
         sD = ""
      End If
      If dD1 > 0 Then
         sD = "+" & CStr(Format(dD1, "0.########"))
      End If
      If dD1 < 0 Then
         sD = "-" & CStr(Format(Math.Abs(dD1), "-0.########"))
      End If
      txtFKT2.Text = sA & sB & sC & sD  'Funktion 2 aufbauen
      txtFKT2.Text = Replace(txtFKT2.Text, "--", "-")    '' "-" statt "--"
      txtFKT2.Text = Replace(txtFKT2.Text, "++", "+")    ' "+" statt "++" und nicht "+-" und "-+"
      txtFKT2.Text = Replace(txtFKT2.Text, "-+", "-")
      txtFKT2.Text = Replace(txtFKT2.Text, "+-", "-")
      'Funktion 3 bilden
      dA2 = dA1 * 3
      dB2 = dB1 * 2
      dC2 = dC1 * 1
      'Prüfung A2
      If dA2 = 0 Then
         sA = "+"
      End If
      If dA2 > 0 Then
         sA = "+" & CStr(Math.Abs(dA2))
         sA = sA & "*(X)^2"
      End If
      If dA2 < 0 Then
         sA = "-" & CStr(Math.Abs(dA2))
         sA = sA & "*(X)^2"
      End If
      'Prüfung B2
      If dB2 = 0 Then
         sB = ""
      End If
      If dB2 > 0 Then
         sB = "+" & CStr(Math.Abs(dB2))
         sB = sB & "*(X)"
      End If
      If dB2 < 0 Then
         sB = "-" & CStr(Math.Abs(dB2))
         sB = sB & "*(X)"
      End If
      'Prüfung C2
      If dC2 = 0 Then
         sC = ""
      End If
      If dC2 > 0 Then
         sC = "+" & CStr(Math.Abs(dC2))
      End If
      If dC2 < 0 Then
         sC = "-" & CStr(Math.Abs(dC2))
      End If

      ' Example: for dA2 = 0.000012, sA is "+1.2E-05*(X)^2", which has 14 characters with "E-" at
      ' position 5. The part before it, "+1.2", gives dZahl = 1.2. The exponent starts at position
      ' 7 and runs 14-5-7 = 2 characters, leaving out the 6-character "*(X)^2" suffix, so dblM1 =
      ' 5. The piece becomes "+0.000012*(X)^2", and Mid(sA, 1, 1) keeps the sign.
      If InStr(sA, "E-") > 0 Then
         dZahl = CDbl(Mid(sA, 1, InStr(sA, "E-") - 1))
         dblM1 = CDbl(Mid(sA, InStr(sA, "E-") + 2, Len(sA) - InStr(sA, "E-") - 7))
         dblMantisse = dZahl / 10 ^ dblM1
         sA = Mid(sA, 1, 1) & CStr(Format(dblMantisse, "0.###################")) & "*(X)^2"
      End If
      If InStr(sB, "E-") > 0 Then
         dZahl = CDbl(Mid(sB, 1, InStr(sB, "E-") - 1))
         ' Exactly two exponent digits are read here, which stops the read before the "*(X)"
         ' suffix.
         dblM1 = CDbl(Mid(sB, InStr(sB, "E-") + 2, 2))
         dblExponent = dZahl / 10 ^ dblM1
         sB = Mid(sB, 1, 1) & CStr(Format(dblExponent, "0.###################")) & "*(X)"
      End If
      If InStr(sC, "E-") > 0 Then
         dZahl = CDbl(Mid(sC, 1, InStr(sC, "E-") - 1))
         ' The requested length runs past the end of the string, and Mid simply returns the rest.
         ' That rest holds only the exponent digits, because sC has no suffix.
         dblM1 = CDbl(Mid(sC, InStr(sC, "E-") + 2, Len(sC) - InStr(sC, "E-")))
         dx = dZahl / 10 ^ dblM1
         sC = Mid(sC, 1, 1) & CStr(Format(dx, "0.###################"))
      End If
      txtFKT3.Text = sA & sB & sC
      txtFKT3.Text = Replace(txtFKT3.Text, "--", "-")    '' "-" statt "--"
      txtFKT3.Text = Replace(txtFKT3.Text, "++", "+")    ' "+" statt "++" und nicht "+-" und "-+"
      txtFKT3.Text = Replace(txtFKT3.Text, "-+", "-")
      txtFKT3.Text = Replace(txtFKT3.Text, "+-", "-")
      'Funktion 4 bilden
      dA3 = dA2 * 2
      dB3 = dB2 * 1
      'Prüfung A3
      If dA3 = 0 Then
         sA = ""
      End If
      If dA3 > 0 Then
         sA = "+" & CStr(dA3)
         sA = sA & "*(X)"
      End If
      If dA3 < 0 Then
         sA = CStr(dA3)
         sA = sA & "*(X)"
      End If
      'Prüfung B3
      If dB3 = 0 Then
         sB = ""
      End If
      If dB3 > 0 Then
         sB = "+" & CStr(dB3)
      End If
      If dB3 < 0 Then
         sB = CStr(dB3)
      End If

      If InStr(sA, "E-") > 0 Then
         dZahl = CDbl(Mid(sA, 1, InStr(sA, "E-") - 1))
         ' The -5 skips the 4-character "*(X)" suffix. The rebuilt piece gets no sign prefix, so a
         ' positive value loses its '+', while a negative one keeps the sign carried by dZahl.
         dblM1 = CDbl(Mid(sA, InStr(sA, "E-") + 2, Len(sA) - InStr(sA, "E-") - 5))
         dblMantisse = dZahl / 10 ^ dblM1
         sA = CStr(Format(dblMantisse, "0.###################")) & "*(X)"
      End If
      If InStr(sB, "E-") > 0 Then
         dZahl = CDbl(Mid(sB, 1, InStr(sB, "E-") - 1))
         dblM1 = CDbl(Mid(sB, InStr(sB, "E-") + 2, Len(sB) - InStr(sB, "E-")))
         dblExponent = dZahl / 10 ^ dblM1
         ' CDbl parses the whole exponent string, such as "-1.2E-05", only to choose the sign to
         ' prepend. A negative dblExponent also formats with its own minus, and the Replace passes
         ' reduce the resulting pair.
         If CDbl(sB) > 0 Then
            sB = "+" & CStr(Format(dblExponent, "0.###################"))
         Else
            sB = "-" & CStr(Format(dblExponent, "0.###################"))
         End If
      End If

      txtFKT4.Text = sA & sB
      txtFKT4.Text = Replace(txtFKT4.Text, "--", "-")
      txtFKT4.Text = Replace(txtFKT4.Text, "++", "+")
      txtFKT4.Text = Replace(txtFKT4.Text, "-+", "-")
      txtFKT4.Text = Replace(txtFKT4.Text, "+-", "-")
      'Prüfung P01X
      dP01X = CDbl(txtP01X.Text) 'P01X
      'Prüfung Hilfsgleichung
      If dA1 <> 0 And txtP01X.Text <> "" Then
         ' This is synthetic division by (x - x0): each coefficient is the previous one times x0
         ' plus the next coefficient of f. Example: x^4-1 with x0=1 gives hgA=hgB=hgC=hgD=1, i.e.
         ' x^3+x^2+x+1. The remainder e + x0*hgD is not checked, so the cubic equals f/(x - x0)
         ' exactly only when x0 is a root.
         hgA = dA
         If hgA > 0 Then
            sHA = CStr(hgA) & "*(X)^3"
         End If
         If hgA = 0 Then
            sHA = ""
         End If
         If hgA < 0 Then
            sHA = CStr(hgA) & "*(X)^3"
         End If
         '
         hgB = dB + dA * dP01X
         If hgB > 0 Then
            sHB = "+" & CStr(hgB) & "*(X)^2"
         End If
         If hgB = 0 Then
            sHB = ""
         End If
         If hgB < 0 Then
            sHB = CStr(hgB) & "*(X)^2"
         End If
         '
         hgC = dC + dP01X * dB + dA * dP01X * dP01X
         If hgC > 0 Then
            sHC = "+" & CStr(hgC) & "*(X)"
         End If
         If hgC = 0 Then
            sHC = ""
         End If
         If hgC < 0 Then
            sHC = CStr(hgC) & "*(X)"
         End If
         '
         hgD = dD + dP01X * dC + dP01X * dP01X * dB + dP01X * dP01X * dP01X * dA
         If hgD > 0 Then
            sHD = "+" & CStr(hgD)
         End If
         If hgD = 0 Then
            sHD = ""
         End If
         If hgD < 0 Then
            sHD = CStr(hgD)
         End If
         'wenn jeweils Exponent nicht leer, dann:
         If InStr(sHA, "E-") > 0 Then
            dZahl = CDbl(Mid(sHA, 1, InStr(sHA, "E-") - 1))
            ' The -7 removes the 6-character "*(X)^3" suffix from the exponent read. The sign is
            ' then rebuilt from the value, and the magnitude from Math.Abs.
            dblM1 = CDbl(Mid(sHA, InStr(sHA, "E-") + 2, Len(sHA) - InStr(sHA, "E-") - 7))
            dblMantisse = dZahl / 10 ^ dblM1
            If dblMantisse >= 0 Then
               sHA = "+" & CStr(Format(Math.Abs(dblMantisse), "0.###################")) & "*(X)^3"
            Else
               sHA = "-" & CStr(Format(Math.Abs(dblMantisse), "0.###################")) & "*(X)^3"
            End If
         End If
         '
         If InStr(sHB, "E-") > 0 Then
            ' This searches for "E" alone; in a number string it sits at the same position as
            ' "E-".
            dZahl = CDbl(Mid(sHB, 1, InStr(sHB, "E") - 1))
            dblM1 = CDbl(Mid(sHB, InStr(sHB, "E") + 2, Len(sHB) - InStr(sHB, "E") - 7))
            dblExponent = dZahl / 10 ^ dblM1
            If dblExponent >= 0 Then
               sHB = "+" & CStr(Format(Math.Abs(dblExponent), "0.###################")) & "*(X)^2"
            Else
               sHB = "-" & CStr(Format(Math.Abs(dblExponent), "0.###################")) & "*(X)^2"
            End If
         End If
         '
         If InStr(sHC, "E-") > 0 Then
            dZahl = CDbl(Mid(sHC, 1, InStr(sHC, "E-") - 1))
            dblM1 = CDbl(Mid(sHC, InStr(sHC, "E-") + 2, Len(sHC) - InStr(sHC, "E-") - 5))
            dx = dZahl / 10 ^ dblM1
            If dx >= 0 Then
               sHC = "+" & CStr(Format(Math.Abs(dx), "0.###################")) & "*(X)"
            Else
               sHC = "-" & CStr(Format(Math.Abs(dx), "0.###################")) & "*(X)"
            End If
         End If
         '
         If InStr(sHD, "E-") > 0 Then
            dZahl = CDbl(Mid(sHD, 1, InStr(sHD, "E-") - 1))
            dblM1 = CDbl(Mid(sHD, InStr(sHD, "E-") + 2, Len(sHD) - InStr(sHD, "E-")))
            dy = dZahl / 10 ^ dblM1
            If dy >= 0 Then
               sHD = "+" & CStr(Format(Math.Abs(dy), "0.###################"))
            Else
               sHD = "-" & CStr(Format(Math.Abs(dy), "0.###################"))
            End If
         End If
         txtHilfsgleichung.Text = sHA & sHB & sHC & sHD
         txtHilfsgleichung.Text = Replace(txtHilfsgleichung.Text, "--", "-")
         txtHilfsgleichung.Text = Replace(txtHilfsgleichung.Text, "++", "+")
         txtHilfsgleichung.Text = Replace(txtHilfsgleichung.Text, "-+", "-")
         txtHilfsgleichung.Text = Replace(txtHilfsgleichung.Text, "+-", "-")
      End If
      Exit Sub
' The handler does nothing, so the routine just ends and leaves variables and text boxes as far as
' they got.
errhandler:
   End Sub

   ''' <summary>
   ''' Solves A*x^2+B*x+C=0 and returns the real roots joined by '|'. The result is "x1|" for a
   ''' linear equation, "x1|x2" for two roots (a double root is written twice), and "|" when there
   ''' is no real root. Example: A=1, B=-3, C=2 gives P=-3 and q=2; then (P/2)^2-q = 0.25, the roots
   ''' are 1.5±0.5, and the result is "2|1".
   ''' </summary>
   Private Function QuadGlei(ByVal A As Double, ByVal B As Double, ByVal C As Double) As String
      On Error GoTo errhandler
      Dim ABC As Double
      Dim P As Double
      Dim q As Double
      Dim PQ1 As Double
      Dim PQ2 As Double

      If A = 0 And B <> 0 Then
         PQ1 = -C / B
         QuadGlei = CStr(PQ1) & "|"
      Else
         If B = 0 Then
            ' With B zero the equation is x^2 = -C/A. A negative quotient has no real root.
            If C / -A >= 0 Then
               PQ1 = Math.Sqrt(C / -A)
               PQ2 = -Math.Sqrt(C / -A)
               QuadGlei = CStr(PQ1) & "|" & CStr(PQ2)
            Else
               PQ1 = Math.Sqrt(Math.Abs(C / A))
               PQ2 = -Math.Sqrt(Math.Abs(C / A))
               QuadGlei = "|"
            End If
         Else
            ' This is the p-q form after dividing by A: x = -P/2 ± sqrt((P/2)^2 - q).
            P = B / A
            q = C / A
            ABC = P / 2 * (P / 2) - q
            If ABC > 0 Then
               PQ1 = -P / 2 + Math.Sqrt(P * P / 4 - q)
               PQ2 = -P / 2 - Math.Sqrt(P * P / 4 - q)
               QuadGlei = CStr(PQ1) & "|" & CStr(PQ2)
            Else
               If ABC = 0 Then
                  PQ1 = -P / 2
                  PQ2 = -P / 2
                  QuadGlei = CStr(PQ1) & "|" & CStr(PQ2)
               Else
                  If ABC < 0 Then
                     Dim sum As Double
                     sum = Math.Sqrt(-(P * P / 4 - q))
                     QuadGlei = "|"
                  End If
               End If
            End If
         End If
      End If
      Exit Function
' An error ends the function without assigning a result, so the caller receives Nothing.
errhandler:
      Exit Function
   End Function

   ''' <summary>
   ''' Finds the real roots of A*x^3+B*x^2+C*x+D=0 by Cardano's method on the reduced cubic
   ''' y^3+p*y+q=0, with x = y - B/(3A). It returns "x1||", "x1|x2|" or "x1|x2|x3" depending on the
   ''' sign of the discriminant, with roots rounded to four decimals. If A = 0 it exits at once,
   ''' returning Nothing.
   ''' </summary>
   Private Function KubGlei(ByVal A As Double, ByVal B As Double, ByVal C As Double, ByVal D As Double) As String
      ''--------------------------------------------------------------------------------
      ''Funktion KubGlei: Nullstellenberechnung für kubische Gleichung
      ''normale Form: ax^3+bx^2+cx+d=0
      ''Normalform : x^3+px+q=0
      ''Abhängigkeit: a ; b ; c ; d
      ''aktualisiert: 20.02.06 / 10:38 Uhr
      ''--------------------------------------------------------------------------------
      On Error GoTo errhandler
      Dim dx2eo As Double
      Dim dx2em As Double
      Dim dx2o, dQs, dx As Double
      Dim dx1reo As Double
      Dim dx1rem As Double
      Dim dx1ro, dh1, dh2, dx1io, dx1im As Double
      Dim dx2reo As Double
      Dim dx2rem As Double
      Dim dx2ro, dh3, dh4, dx2io, dx2im As Double
      Dim dx3reo As Double
      Dim dx3rem As Double
      Dim dx3ro, dh5, dh6, dx3io, dx3im As Double

      If A = 0 Then
         Exit Function
      End If

      'kubische und quadratische Ergänzung

      Dim dbp, dbp1, dbp2 As Double
      dbp1 = B / A
      dbp2 = C / A
      Dim dpo As Double
      dpo = D / A
      '
      dbp = dbp2 - dbp1 * dbp1 / 3
      Dim dQG As Double
      dQG = 2 * dbp1 * dbp1 * dbp1 / 27 - dbp1 * dbp2 / 3 + dpo
      dQs = dQG * dQG / 4 + dbp * dbp * dbp / 27
      ' Rounding to six decimals makes a discriminant as small as 0.0000004 count as 0, so nearly
      ' double roots take the dQs = 0 branch.
      dQs = Int(dQs * 1000000 + 0.5) / 1000000
      ' Übergabe Lösung 1
      '
      ' -----------------------------------------------------------------------------
      '
      'Fall 1   Substitution für dQs > 0
      '
      If dQs > 0 Then
         ' The ^ operator follows Math.Pow, which yields NaN for a negative base with a fractional
         ' exponent. The real cube root of a negative value is therefore taken from its magnitude,
         ' and the sign is put back.
         If (Math.Sqrt(dQs) - 0.5 * dQG) < 0 Then
            dx2eo = -1 * ((-1 * (Math.Sqrt(dQs) - 0.5 * dQG)) ^ 0.3333333333333333)
         Else
            dx2eo = (Math.Sqrt(dQs) - 0.5 * dQG) ^ 0.3333333333333333
         End If
         If (-Math.Sqrt(dQs) - 0.5 * dQG) < 0 Then
            dx2em = -1 * ((-1 * (-Math.Sqrt(dQs) - 0.5 * dQG)) ^ 0.3333333333333333)
         Else
            dx2em = (-Math.Sqrt(dQs) - 0.5 * dQG) ^ 0.3333333333333333
         End If
         ' u + v is the one real root of the reduced cubic. Example: x^3+x-2 has p=1, q=-2 and
         ' dQs≈1.037037, so u≈1.2637, v≈-0.2637 and x1 = 1.
         dx2o = dx2eo + dx2em
         dx1reo = dx2o - dbp1 / 3
         ' Int floors its argument, so adding 0.5 first rounds half up to four decimals.
         dx1reo = Int(dx1reo * 10000 + 0.5) / 10000
         'Den Real- und Imaginärteil der 2ten Lösung ausrechnen:
         dh1 = -dx2o * 0.5
         dh2 = (dx2eo - dx2em) * Math.Sqrt(3) / 2
         dx1rem = dh1 - dbp1 / 3
         ' Übergabe Lösung 2 und 3
         dx1rem = Int(dx1rem * 10000 + 0.5) / 10000
         '
         dx1io = Math.Abs(dh2)
         ' Übergabe Lösung 2i und 3i
         dx1io = Int(dx1io * 10000 + 0.5) / 10000
         '
         ' Zweite komplexe Lösung
         dh3 = -dx2o * 0.5
         dh4 = -(dx2eo - dx2em) * Math.Sqrt(3) / 2
         dx1ro = dh3 - dbp1 / 3
         ' Übergabe Lösung 4 und 5
         dx1ro = Int(dx1ro * 10000 + 0.5) / 10000

         dx1im = Math.Abs(dh4)
         ' Übergabe Lösung 4i und 5i
         dx1im = Int(dx1im * 10000 + 0.5) / 10000
         ' Only the real root is returned; the two empty slots stand for the complex pair.
         Return (CStr(dx1reo) & "||")
         ' endif für (dQs > 0 )
      Else

         ' Fall 2 für (dQs = 0)
         '
         ' 2 Lösungen werden ausgegeben, die 2te Lösung ist doppelt
         ' für 2te Lösung reox = 2te Lösung imx = 0  2te Lösung  reo = 0
         '                    4te Lösung imx = 3te Lösung
         '                    5te Lösung = 4te Lösung
         If dQs = 0 Then
            ' With dQs = 0 both cube roots take the same value, u = cbrt(-q/2).
            If (-0.5 * dQG) < 0 Then
               dx2eo = -1 * ((0.5 * dQG) ^ 0.3333333333333333)
            Else
               dx2eo = (-0.5 * dQG) ^ 0.3333333333333333
            End If
            If (-0.5 * dQG) < 0 Then
               dx2em = -1 * ((0.5 * dQG) ^ 0.3333333333333333)
            Else
               dx2em = (-0.5 * dQG) ^ 0.3333333333333333
            End If
            dx2o = dx2eo + dx2em
            dx1reo = dx2o - dbp1 / 3
            ' Übergabe Lösung 1
            dx1reo = Int(dx1reo * 10000 + 0.5) / 10000
            'Den Real- und Imaginärteil der 2ten Lösung ausrechnen:
            dh1 = -dx2o * 0.5
            dh2 = (dx2eo - dx2em) * Math.Sqrt(3) / 2
            dx1rem = dh1 - dbp1 / 3
            ' Übergabe Lösung 2 und 3
            dx1rem = Int(dx1rem * 10000 + 0.5) / 10000
            '
            dx1io = Math.Abs(dh2)
            ' Übergabe Lösung 2i und 3i
            dx1io = Int(dx1io * 10000 + 0.5) / 10000
            '
            ' Zweite komplexe Lösung
            dh3 = -dx2o * 0.5
            dh4 = -(dx2eo - dx2em) * Math.Sqrt(3) / 2
            dx1ro = dh3 - dbp1 / 3
            ' Übergabe Lösung 4 und 5
            dx1ro = Int(dx1ro * 10000 + 0.5) / 10000
            dx1im = Math.Abs(dh4)
            ' Übergabe Lösung 4i und 5i
            dx1im = Int(dx1im * 10000 + 0.5) / 10000
            ' Both cube roots are set the same way above, so dx1io is zero here and dx2reo takes
            ' the double root -u - B/(3A). Example: x^3-3x+2 has p=-3, q=2 and dQs=0, so u=-1,
            ' x1=-2, and the double root is 1, giving "-2|1|".
            If dx1io = 0 Then
               dx2reo = dx1rem
            Else
               dx2reo = 0
            End If
            If dx1im = 0 Then
               dx2rem = dx1ro
            Else
               dx2rem = 0
            End If
            ' The repeated root dx2reo follows the single one: "x1|x2|".
            Return (CStr(dx1reo) & "|" & CStr(dx2reo) & "|")
            ' endif für (dQs = 0 )
         Else

            'Fall 3
            'Die Berechnung erfolgt über sin bzw. cos

            '  Das selbe Programm mit umgekehrtem Vorzeichen also p negativ
            If dQs < 0 Then
               Dim dx2reo2 As Double
               Dim dx2rem2 As Double
               Dim dx2ro2 As Double, dWi3 As Double, dWi2 As Double, dx1reo2 As Double
               ' This is the trigonometric form for three real roots: r = sqrt(-p^3/27) and
               ' cos(phi) = -q/(2r). The expression Atan(-x/sqrt(1-x^2)) + pi/2 is arccos(x), and
               ' a negative discriminant keeps |x| below 1.
               dx2reo2 = Math.Sqrt(-1 * dbp * dbp * dbp / 27)
               dx2rem2 = -1 * dQG * 0.5 / dx2reo2
               dx2ro2 = Math.Atan(-dx2rem2 / Math.Sqrt(-1 * dx2rem2 * dx2rem2 + 1)) + 1.5707963267948966
               dx2ro2 = dx2ro2 * 180 / PI
               dWi2 = dx2ro2 / 3
               '
               dx1reo = 2 * Math.Sqrt(-1 * dbp / 3) * Math.Cos(dWi2 * Math.PI / 180)
               dx1rem = 2 * Math.Sqrt(-1 * dbp / 3) * Math.Cos((dWi2 + 120) * Math.PI / 180)
               dWi3 = 2 * Math.Sqrt(-1 * dbp / 3) * Math.Cos((dWi2 + 240) * Math.PI / 180)

               ' Berechnung der x-Werte
               dx2reo = dx1reo - B / (3 * A)
               dx2reo = Int(dx2reo * 10000 + 0.5) / 10000
               ' Übergabe Lösung 1
               dx2rem = dx1rem - B / (3 * A)
               dx2rem = Int(dx2rem * 10000 + 0.5) / 10000
               ' Übergabe Lösung 2
               dx2ro = dWi3 - B / (3 * A)
               dx2ro = Int(dx2ro * 10000 + 0.5) / 10000
               ' Übergabe Lösung 3
               Return (CStr(dx2reo) & "|" & CStr(dx2rem) & "|" & CStr(dx2ro))
               'endif für (Fall 3: dQs)
            End If
         End If
      End If

      ' Fehlerfangfunktion
      Exit Function
errhandler:
      ' Any runtime error returns "||", meaning three empty root slots.
      KubGlei = "||"
      Exit Function

   End Function
End Class
