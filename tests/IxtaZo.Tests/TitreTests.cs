/*
 * Writes a blank 1903-line category file that sets only the title, the category name and the table
 * code. It opens the file through OuvreTableau and checks the window caption of the 64 bracket
 * each code picks.
 */
using System;
using System.IO;
using System.Text;
using System.Windows.Forms;
using Xunit;

namespace IxtaZo.Tests
{
    // The bracket's title: the competition's title once, then the category.
    public class TitreTests
    {
        [Theory]
        [InlineData("643")]
        [InlineData("644")]
        public void Le_titre_porte_le_titre_de_la_competition_une_fois(string code)
        {
            string[] g = new string[1903];
            for (int i = 0; i < g.Length; i++) g[i] = "";
            // Slot 0 holds the title, slot 2 the category and slot 3 the table code; the expected
            // caption joins slots 0 and 2 with " - ".
            g[0] = "Open de Test"; g[2] = "-73 kg"; g[3] = code;
            string chp = Path.Combine(Path.GetTempPath(), "ixtazo_titre_" + Guid.NewGuid().ToString("N") + ".chp");
            File.WriteAllLines(chp, g, Encoding.UTF8);
            ModuleInit.gPthFichCat = chp;
            using (Form f = ModuleInit.OuvreTableau())
            {
                f.Show();
                Assert.Equal("Open de Test - -73 kg", f.Text);
            }
        }
    }
}
