Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class Module1Tests

    <Fact>
    Public Sub MainShowsTheCharTestThenOrtFromModule1()
        Dim shown As New List(Of String)
        ' A WinForms timer still ticks while a modal message box runs its own message loop, so
        ' every 100 ms it records and closes any open box and lets Main go on.
        Dim timer As New Timer With {.Interval = 100}
        ' Under Mono a message box is a form whose text stands in the field msgbox_text.
        AddHandler timer.Tick,
            Sub()
                ' OpenForms is copied first because closing a box changes that collection during
                ' the loop.
                For Each box As Form In New ArrayList(Application.OpenForms)
                    Dim field As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    shown.Add(CStr(field.GetValue(box)))
                    box.Close()
                Next
            End Sub
        timer.Start()
        ConsoleApplication1.Module1.Main()
        timer.Stop()
        ' The order matters: the three character checks must come before the Ort message.
        Assert.Equal(New String() {
            "Abfrage auf Nothing: False",
            "Abfrage auf Leerzeichen: False",
            "Zeichenposition im Unicode: 0",
            "Ort 1 from Module 1"}, shown)
    End Sub

End Class
