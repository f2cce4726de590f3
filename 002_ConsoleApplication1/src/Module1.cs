/*
 * Checks an unassigned char three ways (null test, empty-string test, numeric code) and shows each
 * result in its own message box.
 */
using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace ConsoleApplication1
{
    [StandardModule()]
    sealed class Module1
    {
        private static char charTest;
        private static bool boolAusgabe_1;
        private static bool boolAusgabe_2;
        private static int intAusgabe_3;

        [STAThread]
        public static void Main()
        {
            // charTest is never assigned, so it holds '\0'; a boxed char is never null, so this
            // gives false.
            boolAusgabe_1 = Information.IsNothing(charTest);
            // False selects binary comparison.
            boolAusgabe_2 = Operators.CompareString(Conversions.ToString(charTest), "", false) == 0;
            // Implicit conversion yields the UTF-16 code, 0 here.
            intAusgabe_3 = charTest;

            Interaction.MsgBox("Abfrage auf Nothing: " + Conversions.ToString(boolAusgabe_1), MsgBoxStyle.OkOnly, null);
            Interaction.MsgBox("Abfrage auf Leerzeichen: " + Conversions.ToString(boolAusgabe_2), MsgBoxStyle.OkOnly, null);
            Interaction.MsgBox("Zeichenposition im Unicode: " + Conversions.ToString(intAusgabe_3), MsgBoxStyle.OkOnly, null);
        }
    }
}
