Namespace ConsoleApplication1
Module Module1
	''' <summary>
	''' Public module field, so any code may read or reassign it unqualified.
	''' </summary>
	Public strOrt_1 As String = "Ort 1 from Module 1"
	Private charTest As Char
	Private boolAusgabe_1 As Boolean
	Private boolAusgabe_2 As Boolean
	Private intAusgabe_3 As Integer

	<STAThread()> _
	Public Sub Main()
		' charTest is never assigned, so it holds the default Chr(0). A Char is never
		' Nothing, so this is always False.
		boolAusgabe_1 = IsNothing(charTest)
		' Chr(0) converts to a one-character string, not an empty one, so this compares False.
		boolAusgabe_2 = (charTest = "")
		' Widening the default Char gives code point 0.
		intAusgabe_3 = AscW(charTest)

		MsgBox("Abfrage auf Nothing: " & boolAusgabe_1, MsgBoxStyle.OkOnly)
		MsgBox("Abfrage auf Leerzeichen: " & boolAusgabe_2, MsgBoxStyle.OkOnly)
		MsgBox("Zeichenposition im Unicode: " & intAusgabe_3, MsgBoxStyle.OkOnly)
		Test()
	End Sub
End Module
End Namespace
