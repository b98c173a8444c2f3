using System.Drawing;
using System.Windows.Forms;

namespace IxtaZo
{
    /// <summary>
    /// Makes the boxes and labels of the bracket layouts, each under its own name so that
    /// TrouveTextBox finds it by name.
    /// </summary>
    internal static class ModDisposition
    {
        private static readonly Font PoliceCase = new Font("Microsoft Sans Serif", 7F);

        public static TextBox NouvelleCase(Control parent, string nom, int x, int y)
        {
            TextBox textBox = new TextBox { Name = nom, Location = new Point(x, y), Size = new Size(155, 16), Font = PoliceCase };
            parent.Controls.Add(textBox);
            return textBox;
        }

        public static Label NouveauLibellé(Control parent, string nom, int x, int y, int largeur)
        {
            Label label = new Label { Name = nom, Location = new Point(x, y), Size = new Size(largeur, 18) };
            parent.Controls.Add(label);
            return label;
        }
    }
}
