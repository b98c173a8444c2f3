using System.Windows.Forms;

namespace IxtaZo
{
    partial class Form64DRF
    {
        private void AffichePanelEnregistré()
        {
            for (int numero = 1; numero <= 196; numero++)
            {
                TrouveTextBox(numero).Text = ModuleInit.gTab[265 + numero];
            }

            for (int numero = 1; numero <= 126; numero++)
            {
                TrouveTextBox(numero).Tag = ModuleInit.gTab[465 + numero];
            }
        }

        private TextBox TrouveTextBox(int numero)
        {
            return (TextBox)Controls.Find("TextBox" + numero, true)[0];
        }
    }
}
