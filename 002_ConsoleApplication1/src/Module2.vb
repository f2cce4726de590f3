' Shows Module1's public strOrt_1 text in a message box when Main calls Test.
Namespace ConsoleApplication1
Module Module2
	Public Sub Test()
		' Module members are visible namespace-wide, so strOrt_1 needs no Module1 qualifier.
		MsgBox(strOrt_1)
	End Sub
End Module
End Namespace
