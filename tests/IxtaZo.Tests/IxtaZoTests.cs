using System;
using System.IO;
using System.Linq;
using System.Text;
using System.Windows.Forms;
using Microsoft.Win32;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace IxtaZo.Tests
{
    // IxtaZo's jobs, through ModuleInit and the two 64 brackets as the program joins them.
    public class IxtaZoTests
    {
        private static string NouveauDossier()
        {
            string d = Path.Combine(Path.GetTempPath(), "ixtazo_" + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(d);
            return d;
        }

        // A category file as DortaTro writes it: one gTab slot a line.
        private static string Catégorie(string code, int lignes = 1903)
        {
            string[] g = new string[lignes];
            for (int i = 0; i < lignes; i++) g[i] = "";
            g[0] = "Open"; g[2] = "-73 kg"; g[3] = code;
            for (int i = 0; i < 64; i++) g[10 + i] = "Athlete" + i;
            for (int i = 266; i <= Math.Min(461, lignes - 1); i++) g[i] = "slot" + i;
            for (int i = 466; i <= Math.Min(591, lignes - 1); i++) g[i] = "tag" + i;
            string chp = Path.Combine(NouveauDossier(), "cat.chp");
            File.WriteAllLines(chp, g, Encoding.UTF8);
            return chp;
        }

        private static Form Ouvre(string chp)
        {
            ModuleInit.gPthFichCat = chp;
            Form f = ModuleInit.OuvreTableau();
            f?.Show();
            return f;
        }

        private static Control Ctrl(Form f, string nom) => f.Controls.Find(nom, true)[0];

        private static Control Case(Form f, int n) => Ctrl(f, "TextBox" + n);

        // The table code picks the bracket.
        [Theory]
        [InlineData("643", typeof(Form64DRF))]
        [InlineData("644", typeof(Form64SRF))]
        [InlineData("641", null)]
        public void Le_code_du_fichier_ouvre_son_tableau(string code, Type type)
        {
            using (Form f = Ouvre(Catégorie(code)))
            {
                Assert.Equal(type, f?.GetType());
                if (f != null) Assert.Equal("slot266", Case(f, 1).Text);
            }
        }

        // A line changed in the file shows at the next tick.
        [Fact]
        public void Le_tableau_suit_le_fichier()
        {
            string chp = Catégorie("643");
            using (Form64DRF f = (Form64DRF)Ouvre(chp))
            {
                f.Timer1.Interval = 1000;
                string[] l = File.ReadAllLines(chp);
                l[300] = "Changé";
                File.WriteAllLines(chp, l, Encoding.UTF8);
                DateTime fin = DateTime.Now.AddSeconds(5);
                while (Case(f, 35).Text != "Changé" && DateTime.Now < fin) Application.DoEvents();
                Assert.Equal("Changé", Case(f, 35).Text);
            }
        }

        // The button swaps the main bracket and the repechage part, and back.
        [Theory]
        [InlineData("643")]
        [InlineData("644")]
        public void Le_bouton_montre_le_repêchage(string code)
        {
            using (Form f = Ouvre(Catégorie(code)))
            {
                Button bouton = (Button)Ctrl(f, "ButtonRepêchage");
                Assert.False(Ctrl(f, "PanelRepêchage").Visible);
                bouton.PerformClick();
                Assert.True(Ctrl(f, "PanelRepêchage").Visible);
                Assert.False(Ctrl(f, "PanelTableau").Visible);
                bouton.PerformClick();
                Assert.True(Ctrl(f, "PanelTableau").Visible);
            }
        }

        // A numbered language file replaces the table, the old one is kept aside.
        [Fact]
        public void ChangeLangue_charge_un_fichier_de_langue()
        {
            string cht = Path.Combine(NouveauDossier(), "x.CHT");
            File.WriteAllLines(cht, new[] { "0 = Un", "1 = Deux" }, Encoding.UTF8);
            ModLang.TabLangCur0 = ModLangDortaTro.TabLangEnglish;
            Array tab = ModLang.TabLangCur0;
            bool ok = false;
            Dialogues.Répond(cht, () => ok = ModuleInit.ChangeLangue(ref tab));
            Assert.True(ok);
            Assert.Equal(new[] { "Un", "Deux" }, (string[])tab);
            Assert.Same(ModLangDortaTro.TabLangEnglish, ModLang.TabLangCur0Save);
            Assert.Equal(cht, ModuleInit.strFichActuel);
        }

        [Fact]
        public void ChangeLangue_annulé_ne_change_rien()
        {
            Array tab = ModLangDortaTro.TabLangFrançais;
            bool ok = true;
            Dialogues.Répond(null, () => ok = ModuleInit.ChangeLangue(ref tab));
            Assert.False(ok);
            Assert.Same(ModLangDortaTro.TabLangFrançais, tab);
        }

        // The table goes out as numbered lines, to Other.chl in the language folder and to
        // the chosen file.
        [Fact]
        public void LangOut_exporte_la_table_en_lignes_numérotées()
        {
            string dossier = NouveauDossier();
            object avant = Registry.GetValue(ModuleInit.MonRegistre, "PathDesLangues", null);
            Registry.SetValue(ModuleInit.MonRegistre, "PathDesLangues", dossier);
            try
            {
                string sortie = Path.Combine(dossier, "out.CHT");
                Dialogues.Répond(sortie, () => ModuleInit.LangOut(new[] { "Un", "Deux" }));
                Assert.Equal(new[] { "0 = Un", "1 = Deux" }, File.ReadAllLines(sortie));
                // The copy's path is joined with a backslash, as LangOut writes it.
                Assert.Equal(new[] { "0 = Un", "1 = Deux" }, File.ReadAllLines(dossier + "\\Other.chl"));
            }
            finally
            {
                File.Delete(dossier + "\\Other.chl");
                using (RegistryKey k = Registry.CurrentUser.OpenSubKey(@"Software\VB and VBA Program Settings\DortaTro\UseChoice", true))
                {
                    if (avant == null) k.DeleteValue("PathDesLangues", false);
                    else k.SetValue("PathDesLangues", avant);
                }
            }
        }

        // Rule: box N shows slot 265 + N, and boxes 1 to 126 keep slot 465 + N in their tag.
        [Theory]
        [InlineData("643")]
        [InlineData("644")]
        public void Chaque_case_montre_sa_ligne(string code)
        {
            using (Form f = Ouvre(Catégorie(code)))
            {
                for (int n = 1; n <= 196; n++) Assert.Equal("slot" + (265 + n), Case(f, n).Text);
                for (int n = 1; n <= 126; n++) Assert.Equal("tag" + (465 + n), Case(f, n).Tag);
                Assert.Null(Case(f, 127).Tag);
            }
        }

        // Rule: a file shorter than 1903 lines is padded, the slots past its end show empty.
        [Fact]
        public void Un_fichier_court_est_complété()
        {
            using (Form f = Ouvre(Catégorie("643", 400)))
            {
                Assert.Equal(1903, ModuleInit.gTab.Length);
                Assert.Equal("slot399", Case(f, 134).Text);
                Assert.Equal("", Case(f, 135).Text);
            }
        }

        // Rule: on closing, SauvePanel puts text N back in 265 + N and the tags of boxes 1 to 126
        // in 465 + N; slots 462 to 465 and the tags of later boxes are left as they were.
        [Theory]
        [InlineData("643")]
        [InlineData("644")]
        public void La_fermeture_remet_les_cases_dans_gTab(string code)
        {
            Form f = Ouvre(Catégorie(code));
            for (int n = 1; n <= 196; n++)
            {
                Case(f, n).Text = "c" + n;
                Case(f, n).Tag = "t" + n;
            }
            ModuleInit.gTab[462] = "libre";
            f.Close();
            for (int n = 1; n <= 196; n++) Assert.Equal("c" + n, ModuleInit.gTab[265 + n]);
            for (int n = 1; n <= 126; n++) Assert.Equal("t" + n, ModuleInit.gTab[465 + n]);
            Assert.Equal("libre", ModuleInit.gTab[462]);
            Assert.Equal("", ModuleInit.gTab[592]);
        }
    }
}
