using System.Windows.Forms;

namespace IxtaZo
{
    /// <summary>
    /// The question window of the text replacements (its answers are ModuleInit's ToutChanger,
    /// OkChanger, Sauter and Annulé). RemplaceCeQuIlyaEntre_Str1_ET_Str2_Par_Str3_Dans_StrSource
    /// only creates it.
    /// </summary>
    internal class Demande : Form
    {
    }
}
