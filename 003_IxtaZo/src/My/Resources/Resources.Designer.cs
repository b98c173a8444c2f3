using System.CodeDom.Compiler;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Globalization;
using System.Resources;
using System.Runtime.CompilerServices;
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
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Clé", resourceCulture));
                return (Bitmap) obj;
            }
        }

        internal static Bitmap Clé2
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Clé2", resourceCulture));
                return (Bitmap) obj;
            }
        }

        internal static Bitmap Clé3
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Clé3", resourceCulture));
                return (Bitmap) obj;
            }
        }

        internal static Bitmap ListeEN
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("ListeEN", resourceCulture));
                return (Bitmap) obj;
            }
        }

        internal static Bitmap ListeFR
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("ListeFR", resourceCulture));
                return (Bitmap) obj;
            }
        }

        internal static Bitmap Oeil2
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Oeil2", resourceCulture));
                return (Bitmap) obj;
            }
        }

        internal static Bitmap Oeil3
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Oeil3", resourceCulture));
                return (Bitmap) obj;
            }
        }

        internal static Bitmap Règle1
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Règle1", resourceCulture));
                return (Bitmap) obj;
            }
        }

        internal static Bitmap Règle128_1
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Règle128_1", resourceCulture));
                return (Bitmap) obj;
            }
        }

        internal static Bitmap Trad2
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Trad2", resourceCulture));
                return (Bitmap) obj;
            }
        }

        internal static Bitmap Trad21
        {
            get
            {
                object obj = RuntimeHelpers.GetObjectValue(ResourceManager.GetObject("Trad21", resourceCulture));
                return (Bitmap) obj;
            }
        }
    }
}
