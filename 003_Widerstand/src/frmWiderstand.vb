''' <summary>
''' Turns a scrollbar position into an E24 resistor value with its colour bands, and uses a second
''' scrollbar's voltage to work out current and power, tinting three shapes redder as power rises.
''' Load fills the value and colour tables and then runs berechnen once. Each Scroll event of either
''' bar runs it again, so every label and shape is rebuilt from both bar positions on each change.
''' berechnen also stores a warning level in vzuhei, which Timer1_Tick reads on each tick to blink
''' one of two labels.
''' </summary>
Public Class frmWiderstand
    '  Das Widerstandsprogramm dient zur Berechnung eines Widerstands aus der E24 Reihe. 
    '  Die Farben (siehe Farbenliste) werden auf die Balken gelegt. Bei der Berechnung
    '  wird der Strom berechnet, der ungefährliche Bereich wird auf die Tonnen gelegt.
    '  Sollten diese überschritten werden, schaltet das Programm auf rot.

    Dim Werte(24)
    ''' <summary>
    ''' Each index 0 to 9 is a band digit, so a digit picks its band colour directly.
    ''' </summary>
    Dim Farben(9) As Color
    ''' <summary>
    ''' Warning level: 0 up to 250 mW, 1 above that, 2 above 1000 mW; written by berechnen and read
    ''' by Timer1_Tick.
    ''' </summary>
    Dim vzuhei As Byte


    Private Sub frmWiderstand_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '  E24 Reihe initialisieren
        Werte(1) = 10
        Werte(2) = 11
        Werte(3) = 12
        Werte(4) = 13
        Werte(5) = 15
        Werte(6) = 16
        Werte(7) = 18
        Werte(8) = 20
        Werte(9) = 22
        Werte(10) = 24
        Werte(11) = 27
        Werte(12) = 30
        Werte(13) = 33
        Werte(14) = 36
        Werte(15) = 39
        Werte(16) = 43
        Werte(17) = 47
        Werte(18) = 51
        Werte(19) = 56
        Werte(20) = 62
        Werte(21) = 68
        Werte(22) = 75
        Werte(23) = 82
        Werte(24) = 91

        '  Farbenliste initialisieren
        Farben(0) = Color.FromArgb(0, 0, 0)
        Farben(1) = Color.Brown
        Farben(2) = Color.Red
        Farben(3) = Color.OrangeRed
        Farben(4) = Color.Yellow
        Farben(5) = Color.Green
        Farben(6) = Color.Blue
        Farben(7) = Color.Purple
        Farben(8) = Color.Gray
        Farben(9) = Color.White

        '  Berechnungen initialisieren
        berechnen()

    End Sub

    Private Sub hU_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hU.Scroll
        berechnen()
    End Sub

    Private Sub sR_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles sR.Scroll
        berechnen()

    End Sub

    Private Sub berechnen()
        Dim Koeff, Widerstandswert, Stellung, Rest, Temp
        '  Widerstand der E24 Reihe berechnen
        Stellung = sR.Value
        ' The remainder picks one of the 24 E24 bases and the quotient picks the decade; position
        ' 30 gives Rest 6, Koeff 1 and base Werte(7) = 18.
        Rest = Stellung Mod 24
        Koeff = Stellung \ 24
        '  Koeffizient multiplizieren
        Temp = 0.1
        ' Starting from 0.1 and multiplying by 10 Koeff + 1 times leaves 10 to the power Koeff, so
        ' position 30 yields 10 and a value of 180 Ohm.
        For i As Object = 1 To Koeff + 1
            Temp *= 10
        Next
        Widerstandswert = Werte(Rest + 1) * Temp
        '  neuen Widerstand schreiben
        If Widerstandswert < 1000 Then
            lR.Text = Str(Widerstandswert) + " Ohm"
        End If
        ' The three checks run in turn and the last true one wins, so 1500000 passes both later
        ' tests and ends as MegaOhm.
        If Widerstandswert >= 1000 Then
            lR.Text = Str(Widerstandswert / 1000) + " KiloOhm"
        End If
        If Widerstandswert >= 1000000 Then
            lR.Text = Str(Widerstandswert / 1000000) + " MegaOhm"
        End If
        ' The base's two digits give the first two bands, and the decade count gives the
        ' multiplier band and the zeros shown, so 180 Ohm shows 1, 8 and one zero in brown, gray
        ' and brown.
        Temp = Werte(Rest + 1) \ 10
        lR1.Text = Str(Temp)
        R1.BackColor = Farben(Temp)
        Temp = Werte(Rest + 1) Mod 10
        lR2.Text = Str(Temp)
        R2.BackColor = Farben(Temp)
        lR3.Text = ""
        If Koeff > 0 Then
            For i As Object = 1 To Koeff
                lR3.Text = lR3.Text + "0"
            Next
        End If
        R3.BackColor = Farben(Koeff)

        '  Toleranz er
        lR4.Text = "±5%"

        '  Strom berechnen
        Dim a, Leistung, Spannung
        ' The voltage bar counts tenths of a volt.
        Spannung = Me.hU.Value / 10
        lV.Text = "Spannung = " + Str(Spannung) + " V"
        ' Volts over ohms times 1000 gives milliamps, truncated to three decimals; 12 V across 180
        ' Ohm gives 66.666 mA.
        a = Spannung / Widerstandswert * 1000
        a = Int(a * 1000) / 1000
        lA.Text = "Strom = " + Str(Math.Round(a, 3)) + " mA"
        ' Volts times milliamps gives milliwatts, here 799.992 mW, which lands at level 1.
        Leistung = Spannung * a
        Leistung = Int(Leistung * 1000) / 1000
        lP.Text = "Leistung = " + Str(Math.Round(Leistung, 3)) + " mW"
        If Leistung <= 250 Then
            hr1.FillColor = Color.FromArgb(255, 181, 115)
            vzuhei = 0
        End If
        If Leistung > 250 Then
            hr1.FillColor = Color.FromArgb(255, 100, 100)
            vzuhei = 1
        End If
        ' Tested after the 250 check so that above 1000 mW the darker red and level 2 replace
        ' level 1.
        If Leistung > 1000 Then
            hr1.FillColor = Color.FromArgb(255, 40, 40)
            vzuhei = 2
        End If

        hr1.BorderColor = hr1.FillColor
        hr2.FillColor = hr1.FillColor
        hr2.BorderColor = hr1.FillColor
        hr3.FillColor = hr1.FillColor
        hr3.BorderColor = hr1.FillColor

        ' The band shapes copy the BackColor set above, so their fill and outline match the digit
        ' colours.
        R2.FillColor = R2.BackColor
        R2.BorderColor = R2.BackColor
        R1.FillColor = R1.BackColor
        R1.BorderColor = R1.BackColor
        R3.FillColor = R3.BackColor
        R3.BorderColor = R3.BackColor

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Level 1 blinks lzh and level 2 blinks ldurch, each hiding the other label; any other
        ' level hides both.
        Select Case vzuhei
            Case 1
                lzh.Visible = Not lzh.Visible
                ldurch.Visible = False
            Case 2
                ldurch.Visible = Not ldurch.Visible
                lzh.Visible = False
            Case Else
                lzh.Visible = False
                ldurch.Visible = False
        End Select
    End Sub

End Class
