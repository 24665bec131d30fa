Module Module1

    ''' <summary>
    ''' Fault texts by fault number from 1, as the fault list of the help window names them. The
    ''' list ends at the first empty entry.
    ''' </summary>
    Public Fehlertext(30) As String

    'Fehlertexte den Fehlernummern zuordnen
    Public Sub Fehler_zuordnen()
        Fehlertext(1) = "Schalter ZW abgezogen"
        Fehlertext(2) = "Schalter ZW kurzschluss"
        Fehlertext(3) = "Taster 1 abgezogen"
        Fehlertext(4) = "Taster 1 kurzschluss"
        Fehlertext(5) = "Taster 2 abgezogen"
        Fehlertext(6) = "Taster 2 kurzschluss"
        Fehlertext(7) = "12V überspannung"
        Fehlertext(8) = "12V unterspannung"
        Fehlertext(9) = "5V überspannung"
        Fehlertext(10) = "5V unterspannung"
        Fehlertext(11) = "3,3V überspannung"
        Fehlertext(12) = "3,3V unterspannung"
        Fehlertext(13) = "Last 1 überstrom"
        Fehlertext(14) = "Last 2 überstrom"
        Fehlertext(15) = "Last 3 überstrom"
        Fehlertext(16) = "Last 4 überstrom"
        Fehlertext(17) = "Relais NO"
        Fehlertext(18) = "Relais NC"
        Fehlertext(19) = "Relais Spule"
        Fehlertext(20) = "CAN BUS Fahrzeug"
        Fehlertext(21) = "CAN BUS Ventile"
        Fehlertext(22) = "Spannung Winkelgeber unten"
        Fehlertext(23) = "Spannung Winkelgeber oben"
    End Sub

    ''' <summary>
    ''' Status of a button or switch byte: 1 released, 2 pressed, 3 unplugged, 4 short circuit,
    ''' 0 a fault of the input. Values of 5 and above are not valid.
    ''' </summary>
    Public Function Taster_Status(ByVal Code As Byte) As String
        Select Case Code
            Case 0
                Return "Fehler"
            Case 1
                Return "nicht betätigt"
            Case 2
                Return "betätigt"
            Case 3
                Return "abgezogen"
            Case 4
                Return "kurzschluss"
            Case Else
                Return "ERROR"
        End Select
    End Function

    'Farbe der Tasterbeschriftung: betätigt grün, Fehler rot
    Public Function Taster_Stat_Farbe(ByVal Code As Byte) As Color
        Select Case Code
            Case 1
                Return Color.Black
            Case 2
                Return Color.Green
            Case 0, 3, 4
                Return Color.Red
            Case Else
                Return Color.Gray
        End Select
    End Function

End Module
