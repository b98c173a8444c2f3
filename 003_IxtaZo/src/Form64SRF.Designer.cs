using Microsoft.VisualBasic;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace IxtaZo
{
	public partial class Form64SRF : Form
	{
		internal virtual TextBox TextBox129
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox129;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox129 = value;
			}
		}

		internal virtual TextBox TextBox128
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox128;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox128 = value;
			}
		}

		internal virtual TextBox TextBox189
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox189;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox189 = value;
			}
		}

		internal virtual TextBox TextBox187
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox187;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox187 = value;
			}
		}

		internal virtual TextBox TextBox186
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox186;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox186 = value;
			}
		}

		internal virtual TextBox TextBox183
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox183;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox183 = value;
			}
		}

		internal virtual TextBox TextBox182
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox182;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox182 = value;
			}
		}

		internal virtual TextBox TextBox181
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox181;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox181 = value;
			}
		}

		internal virtual TextBox TextBox175
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox175;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox175 = value;
			}
		}

		internal virtual TextBox TextBox174
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox174;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox174 = value;
			}
		}

		internal virtual TextBox TextBox173
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox173;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox173 = value;
			}
		}

		internal virtual TextBox TextBox172
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox172;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox172 = value;
			}
		}

		internal virtual TextBox TextBox171
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox171;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox171 = value;
			}
		}

		internal virtual TextBox TextBox170
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox170;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox170 = value;
			}
		}

		internal virtual TextBox TextBox169
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox169;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox169 = value;
			}
		}

		internal virtual TextBox TextBox168
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox168;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox168 = value;
			}
		}

		internal virtual TextBox TextBox159
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox159;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox159 = value;
			}
		}

		internal virtual TextBox TextBox158
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox158;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox158 = value;
			}
		}

		internal virtual TextBox TextBox157
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox157;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox157 = value;
			}
		}

		internal virtual TextBox TextBox156
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox156;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox156 = value;
			}
		}

		internal virtual TextBox TextBox155
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox155;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox155 = value;
			}
		}

		internal virtual TextBox TextBox154
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox154;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox154 = value;
			}
		}

		internal virtual TextBox TextBox153
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox153;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox153 = value;
			}
		}

		internal virtual TextBox TextBox152
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox152;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox152 = value;
			}
		}

		internal virtual TextBox TextBox151
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox151;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox151 = value;
			}
		}

		internal virtual TextBox TextBox150
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox150;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox150 = value;
			}
		}

		internal virtual TextBox TextBox149
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox149;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox149 = value;
			}
		}

		internal virtual TextBox TextBox148
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox148;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox148 = value;
			}
		}

		internal virtual TextBox TextBox147
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox147;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox147 = value;
			}
		}

		internal virtual TextBox TextBox146
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox146;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox146 = value;
			}
		}

		internal virtual TextBox TextBox145
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox145;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox145 = value;
			}
		}

		internal virtual TextBox TextBox144
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox144;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox144 = value;
			}
		}

		internal virtual TextBox TextBox180
		{
			[DebuggerNonUserCode]
			get
			{
				return _TextBox180;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_TextBox180 = value;
			}
		}

		internal virtual Label Label62
		{
			[DebuggerNonUserCode]
			get
			{
				return _Label62;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_Label62 = value;
			}
		}

		internal virtual Label Label61
		{
			[DebuggerNonUserCode]
			get
			{
				return _Label61;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_Label61 = value;
			}
		}

		internal virtual Label Label71
		{
			[DebuggerNonUserCode]
			get
			{
				return _Label71;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_Label71 = value;
			}
		}

		internal virtual PictureBox PictPrintIcon
		{
			[DebuggerNonUserCode]
			get
			{
				return _PictPrintIcon;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_PictPrintIcon = value;
			}
		}

		internal virtual Label LabRGC
		{
			[DebuggerNonUserCode]
			get
			{
				return _LabRGC;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode]
			set
			{
				_LabRGC = value;
			}
		}
	}
}
