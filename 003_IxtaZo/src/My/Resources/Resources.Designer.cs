using System.CodeDom.Compiler;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Globalization;
using System.Resources;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace IxtaZo.My.Resources
{
    [GeneratedCode("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0")]
    [DebuggerNonUserCode]
    [StandardModule]
    [HideModuleName]
    internal sealed class Resources
    {
        private static ResourceManager resourceMan;

        private static CultureInfo resourceCulture;

        [EditorBrowsable(EditorBrowsableState.Advanced)]
        internal static ResourceManager ResourceManager
        {
            get
            {
                if (ReferenceEquals(resourceMan, null))
                {
                    resourceMan = new ResourceManager("IxtaZo.Resources", typeof(Resources).Assembly);
                }
                return resourceMan;
            }
        }

        [EditorBrowsable(EditorBrowsableState.Advanced)]
        internal static CultureInfo Culture
        {
            get
            {
                return resourceCulture;
            }
            set
            {
                resourceCulture = value;
            }
        }

        internal static Bitmap Clé
        {
            get
            {
                return (Bitmap)ResourceManager.GetObject("Clé", resourceCulture);
            }
        }

        internal static Bitmap Clé2
        {
            get
            {
                return (Bitmap)ResourceManager.GetObject("Clé2", resourceCulture);
            }
        }

        internal static Bitmap Clé3
        {
            get
            {
                return (Bitmap)ResourceManager.GetObject("Clé3", resourceCulture);
            }
        }

        internal static Bitmap ListeEN
        {
            get
            {
                return (Bitmap)ResourceManager.GetObject("ListeEN", resourceCulture);
            }
        }

        internal static Bitmap ListeFR
        {
            get
            {
                return (Bitmap)ResourceManager.GetObject("ListeFR", resourceCulture);
            }
        }

        internal static Bitmap Oeil2
        {
            get
            {
                return (Bitmap)ResourceManager.GetObject("Oeil2", resourceCulture);
            }
        }

        internal static Bitmap Oeil3
        {
            get
            {
                return (Bitmap)ResourceManager.GetObject("Oeil3", resourceCulture);
            }
        }

        internal static Bitmap Règle1
        {
            get
            {
                return (Bitmap)ResourceManager.GetObject("Règle1", resourceCulture);
            }
        }

        internal static Bitmap Règle128_1
        {
            get
            {
                return (Bitmap)ResourceManager.GetObject("Règle128_1", resourceCulture);
            }
        }

        internal static Bitmap Trad2
        {
            get
            {
                return (Bitmap)ResourceManager.GetObject("Trad2", resourceCulture);
            }
        }

        internal static Bitmap Trad21
        {
            get
            {
                return (Bitmap)ResourceManager.GetObject("Trad21", resourceCulture);
            }
        }
    }
}
