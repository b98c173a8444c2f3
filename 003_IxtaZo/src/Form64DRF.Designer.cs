using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
namespace IxtaZo
{
    public partial class Form64DRF : System.Windows.Forms.Form
    {
        internal virtual System.Windows.Forms.LinkLabel LinkLabel27
        {
            [DebuggerNonUserCode()]
            get
            {
                return _LinkLabel27;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _LinkLabel27 = value;
            }
        }

        internal virtual System.Windows.Forms.LinkLabel LinkLabel28
        {
            [DebuggerNonUserCode()]
            get
            {
                return _LinkLabel28;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _LinkLabel28 = value;
            }
        }

        internal virtual System.Windows.Forms.LinkLabel LinkLabel29
        {
            [DebuggerNonUserCode()]
            get
            {
                return _LinkLabel29;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _LinkLabel29 = value;
            }
        }

        internal virtual System.Windows.Forms.LinkLabel LinkLabel30
        {
            [DebuggerNonUserCode()]
            get
            {
                return _LinkLabel30;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _LinkLabel30 = value;
            }
        }

        internal virtual System.Windows.Forms.LinkLabel LinkLabel31
        {
            [DebuggerNonUserCode()]
            get
            {
                return _LinkLabel31;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _LinkLabel31 = value;
            }
        }

        internal virtual System.Windows.Forms.LinkLabel LinkLabel32
        {
            [DebuggerNonUserCode()]
            get
            {
                return _LinkLabel32;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _LinkLabel32 = value;
            }
        }

        internal virtual System.Windows.Forms.Label LabVainqueur
        {
            [DebuggerNonUserCode()]
            get
            {
                return _LabVainqueur;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _LabVainqueur = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox TextBox191
        {
            [DebuggerNonUserCode()]
            get
            {
                return _TextBox191;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _TextBox191 = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox TextBox192
        {
            [DebuggerNonUserCode()]
            get
            {
                return _TextBox192;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _TextBox192 = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox TextBox193
        {
            [DebuggerNonUserCode()]
            get
            {
                return _TextBox193;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _TextBox193 = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox TextBox194
        {
            [DebuggerNonUserCode()]
            get
            {
                return _TextBox194;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _TextBox194 = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox TextBox195
        {
            [DebuggerNonUserCode()]
            get
            {
                return _TextBox195;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _TextBox195 = value;
            }
        }

        internal virtual System.Windows.Forms.TextBox TextBox196
        {
            [DebuggerNonUserCode()]
            get
            {
                return _TextBox196;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _TextBox196 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Labelc1
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Labelc1;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Labelc1 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Labelc2
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Labelc2;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Labelc2 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Labelc3g
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Labelc3g;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Labelc3g = value;
            }
        }

        internal virtual System.Windows.Forms.Label Labelc3d
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Labelc3d;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Labelc3d = value;
            }
        }

        internal virtual System.Windows.Forms.Label Labelc5g
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Labelc5g;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Labelc5g = value;
            }
        }

        internal virtual System.Windows.Forms.Label Labelc5d
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Labelc5d;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Labelc5d = value;
            }
        }

        internal virtual System.Windows.Forms.Label LabClassement
        {
            [DebuggerNonUserCode()]
            get
            {
                return _LabClassement;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _LabClassement = value;
            }
        }

        internal virtual System.Windows.Forms.Button ButtonRepêchage
        {
            [DebuggerNonUserCode()]
            get
            {
                return _ButtonRepêchage;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                EventHandler val = ButtonRepêchage_Click;
                if (_ButtonRepêchage is object)
                {
                    _ButtonRepêchage.Click -= val;
                }

                _ButtonRepêchage = value;
                if (_ButtonRepêchage is object)
                {
                    _ButtonRepêchage.Click += val;
                }
            }
        }

        internal virtual System.Windows.Forms.Label LabRepechage
        {
            [DebuggerNonUserCode()]
            get
            {
                return _LabRepechage;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _LabRepechage = value;
            }
        }

        internal virtual System.Windows.Forms.Label LabelTableau
        {
            [DebuggerNonUserCode()]
            get
            {
                return _LabelTableau;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _LabelTableau = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label18
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label18;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label18 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label19
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label19;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label19 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label20
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label20;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label20 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label21
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label21;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label21 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label22
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label22;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label22 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label23
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label23;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label23 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label24
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label24;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label24 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label25
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label25;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label25 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label26
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label26;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label26 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label27
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label27;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label27 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label28
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label28;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label28 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label29
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label29;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label29 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label30
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label30;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label30 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label31
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label31;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label31 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label32
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label32;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label32 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label75
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label75;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label75 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label76
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label76;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label76 = value;
            }
        }

        internal virtual System.Windows.Forms.Label Label17
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label17;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _Label17 = value;
            }
        }

        internal virtual System.Windows.Forms.PictureBox PictPrintIcon
        {
            [DebuggerNonUserCode()]
            get
            {
                return _PictPrintIcon;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _PictPrintIcon = value;
            }
        }

        internal virtual System.Windows.Forms.Label LabRGC
        {
            [DebuggerNonUserCode()]
            get
            {
                return _LabRGC;
            }

            [MethodImpl(MethodImplOptions.Synchronized), DebuggerNonUserCode()]
            set
            {
                _LabRGC = value;
            }
        }
    }
}
