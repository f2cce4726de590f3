''' <summary>
''' Records a trip booking (country, month, number of persons, price) and prints it to the console
''' with a season label derived from the month. When Preis is assigned, its setter reads the current
''' Monat and stores an already adjusted price, so Monat must be set before Preis. The four-argument
''' constructor keeps that order, and Main relies on it before printing.
''' </summary>
Module Module1

    Sub Main()
        ' With month 7 and base price 1000, the Preis setter applies the summer surcharge: 1000 +
        ' 1000 * 0.15 = 1150, which is what gets printed.
        Dim ReiseBuchung01 As New ReiseBuchung("Schottland", 7, 2, 1000)
        Dim strPreisKat As String

        ' These month ranges match the ones in the Preis setter, so the printed label agrees with
        ' the rate applied. A month outside 1 to 12 gets the fallback text and an unadjusted
        ' price.
        Select Case ReiseBuchung01.Monat
            Case 1, 2, 3, 4
                strPreisKat = "Vorsaison"
            Case 5, 6, 7, 8
                strPreisKat = "Hauptsaison"
            Case 9, 10, 11, 12
                strPreisKat = "Nachsaison"
            Case Else
                strPreisKat = "Ist das Ihr Ernst!?"
        End Select

        Console.WriteLine()
        Console.WriteLine(" Reiseland:      " & ReiseBuchung01.Land)
        Console.WriteLine(" =================================")
        Console.WriteLine(" Preiskategorie: " & strPreisKat)
        Console.WriteLine(" =================================")
        Console.WriteLine(" Preis:          " & ReiseBuchung01.Preis & " Euro")
        Console.WriteLine(" =================================")
        Console.WriteLine(" Personen:       " & ReiseBuchung01.Personen)

        ' Waits for Enter so the output stays visible.
        Console.ReadLine()
    End Sub
    Public Class ReiseBuchung
        'Eigenschaften
        Private strLand As String
        Private intMonat As Integer
        Private intPersonen As Integer
        Private decPreis As Decimal
        'Konstruktor
        Public Sub New(ByVal strLand As String)
            Me.Land = strLand
        End Sub
        Public Sub New(ByVal strLand As String, ByVal intMonat As Integer)
            Me.Land = strLand
            Me.Monat = intMonat
        End Sub
        Public Sub New(ByVal strLand As String, ByVal intMonat As Integer, ByVal intPersonen As Integer)
            Me.Land = strLand
            Me.Monat = intMonat
            Me.Personen = intPersonen
        End Sub
        Public Sub New(ByVal strLand As String, ByVal intMonat As Integer, ByVal intPersonen As Integer, ByVal decPreis As Decimal)
            Me.Land = strLand
            Me.Monat = intMonat
            Me.Personen = intPersonen
            ' Preis is assigned last because its setter depends on Monat. Setting it before Monat
            ' would find month 0 and store the price unadjusted.
            Me.Preis = decPreis
        End Sub
        'Properties
        Public Property Land() As String
            Get
                Return Me.strLand
            End Get
            Set(ByVal Value As String)
                Me.strLand = Value
            End Set
        End Property
        Public Property Monat() As Integer
            Get
                Return Me.intMonat
            End Get
            Set(ByVal Value As Integer)
                Me.intMonat = Value
            End Set
        End Property
        Public Property Personen() As Integer
            Get
                Return Me.intPersonen
            End Get
            Set(ByVal Value As Integer)
                Me.intPersonen = Value
            End Set
        End Property
        Public Property Preis() As Decimal
            Get
                Return Me.decPreis
            End Get
            Set(ByVal Value As Decimal)
                ' The rate is applied once, at assignment time. Changing Monat afterwards does not
                ' recompute the price. Assigning the read-back Preis again applies the rate a
                ' second time.
                Select Case Me.Monat
                    Case 1, 2, 3, 4
                        'Value ist der Preis
                        'Vorsaison = 5% billiger
                        Me.decPreis = Value - (Value * 0.05)
                    Case 5, 6, 7, 8
                        'Hauptsaison = 15% teurer
                        Me.decPreis = Value + (Value * 0.15)
                    Case 9, 10, 11, 12
                        'Nachsaison = 10% billiger
                        Me.decPreis = Value - (Value * 0.1)
                    ' This branch also covers an unset month (0), in which case the value is
                    ' stored exactly as given.
                    Case Else
                        Me.decPreis = Value
                End Select
            End Set
        End Property
    End Class

End Module
