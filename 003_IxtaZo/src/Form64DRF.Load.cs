using System;
using Microsoft.VisualBasic;

namespace IxtaZo
{
    public partial class Form64DRF
    {
        public Form64DRF()
        {
            InitializeComponent();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Starts the refresh from the category file (one tick every 10 s), sets the captions from
        /// the current language table and shows each box's slot.
        /// </summary>
        private void Form64DRF_Load(object sender, EventArgs e)
        {
            Timer1.Tick += MyTimerEvent;
            Timer1.Interval = 10000;
            Timer1.Start();
            Text = ModuleInit.NomCat;
            LabClassement.Text = ModLang.TabLangCur0[52];
            LabelTableau.Text = ModLang.TabLangCur0[38];
            LabVainqueur.Text = ModLang.TabLangCur0[56];
            ButtonRepêchage.Text = ModLang.TabLangCur0[136];
            LabRepechage.Text = Conversion.Str(ModuleInit.nConcurrents) + ModLang.TabLangCur0[25] + " - " + ModLang.TabLangCur0[33];
            AffichePanelEnregistré();
        }

        /// <summary>
        /// The repechage part takes the place of the main bracket; a second click brings the main
        /// bracket back.
        /// </summary>
        private void ButtonRepêchage_Click(object sender, EventArgs e)
        {
            PanelRepêchage.Visible = !PanelRepêchage.Visible;
            PanelTableau.Visible = !PanelRepêchage.Visible;
        }

        /// <summary>
        /// The panel goes back into gTab when the form closes.
        /// </summary>
        private void Form64DRF_FormClosed(object sender, System.Windows.Forms.FormClosedEventArgs e)
        {
            Timer1.Stop();
            SauvePanel();
        }
    }
}
