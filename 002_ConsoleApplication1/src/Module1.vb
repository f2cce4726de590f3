Namespace ConsoleApplication1
Module Module1
	''' <summary>
	''' Public module field, so any code may read or reassign it unqualified.
	''' </summary>
	Public strOrt_1 As String = "Ort 1 from Module 1"
End Module
End Namespace
