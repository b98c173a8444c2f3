/*
 * Starts a bracket viewer and holds its shared state. Main takes a category file path from the
 * command line or an open dialog, and OuvreTableau loads that file into gTab through
 * MetFichDansgTab. OuvreTableau then picks a bracket form from the table code in gTab[3]. The
 * constants give inclusive slot ranges inside gTab, and the static fields carry values between
 * callers. The remaining helpers trim file names and re-encode strings. ChangeLangue and LangOut
 * read and write language tables as "n = text" lines, and intDébutDePodium derives a number from
 * gTab, so it reflects a category only after gTab has been filled.
 */
using System;
using System.IO;
using System.Text;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using IxtaZo.My;
using IxtaZo.My.Resources;

namespace IxtaZo
{
    internal static class ModuleInit
    {
        public const int Origin = 0;

        /// <summary>
        /// The ranges are inclusive slot indices into gTab. For example, HEADERdeb..HEADERfin
        /// covers slots 0 through 9, which is ten lines.
        /// </summary>
        public const int HEADERdeb = 0;

        public const int HEADERfin = 9;

        /// <summary>
        /// Slots 10 through 73 give 64 entry lines. OuvreTableau counts the non-blank ones among
        /// them into nConcurrents.
        /// </summary>
        public const int ENREGdeb = 10;

        public const int ENREGfin = 73;

        /// <summary>
        /// The 128 ranges describe a different layout of the same array, so they overlap the 64
        /// layout. ENREG128 spans 10 to 137, which is 128 slots and covers the same slots as TIRAGE
        /// 74 to 137.
        /// </summary>
        public const int ENREG128deb = 10;

        public const int ENREG128fin = 137;

        public const int TIRAGE128deb = 138;

        public const int TIRAGE128fin = 265;

        /// <summary>
        /// TIRAGE, TIRAGEcol and TIRAGEbak are three consecutive blocks of 64 slots each: 74 to
        /// 137, 138 to 201 and 202 to 265.
        /// </summary>
        public const int TIRAGEdeb = 74;

        public const int TIRAGEfin = 137;

        public const int TIRAGEcoldeb = 138;

        public const int TIRAGEcolfin = 201;

        public const int TIRAGEbakdeb = 202;

        public const int TIRAGEbakfin = 265;

        public const int PANELdeb = 266;

        public const int PANELfin = 800;

        public const int PANEL128deb = 266;

        public const int PANEL128fin = 314;

        /// <summary>
        /// PANEL128A spans 315 to 571 and PANEL128B spans 572 to 828, so each block holds 257
        /// slots.
        /// </summary>
        public const int PANEL128Adeb = 315;

        public const int PANEL128Afin = 571;

        public const int PANEL128Bdeb = 572;

        public const int PANEL128Bfin = 828;

        public const int PANEL_TAB_DE_POULESdeb = 266;

        public const int PANEL_TAB_DE_POULESfin = 403;

        public const int PANEL_POULES_DE_TABdeb = 404;

        public const int PANEL_POULES_DE_TABfin = 421;

        public const int F_MATCHES_TAB_DE_POULESdeb = 422;

        public const int F_MATCHES_TAB_DE_POULESfin = 453;

        public const int F_MATCHES_POULES_DE_TABfdeb = 454;

        public const int F_MATCHES_POULES_DE_TABffin = 694;

        public const int RESULTSdeb = 801;

        public const int RESULTSfin = 1600;

        public const int MATCHESdeb = 1601;

        public const int RESULTS128deb = 900;

        public const int RESULTS128fin = 1424;

        public const int PODIUMINTdeb = 1500;

        public const int TABFINAL = 1860;

        public const int MATCHESfin = 1901;

        /// <summary>
        /// This is the highest gTab index. gTab and gTabOrigine are created with gTabfin + 1 = 1903
        /// slots, and MetFichDansgTab pads a short file to the same size.
        /// </summary>
        public const int gTabfin = 1902;

        /// <summary>
        /// There are ten Header fields, the same count as the slots HEADERdeb..HEADERfin.
        /// </summary>
        public static string Header0;

        public static string Header1;

        public static string Header2;

        public static string Header3;

        public static string Header4;

        public static string Header5;

        public static string Header6;

        public static string Header7;

        public static string Header8;

        public static string Header9;

        public static string NomRecherché;

        public static string LigneAScanner;

        /// <summary>
        /// DirLangues is the starting folder of the open dialog in ChangeLangue.
        /// </summary>
        public static string DirLangues;

        public static string PathAct;

        /// <summary>
        /// ChangeLangue sets this after a language file loads, and LangOut offers its file name as
        /// the default save name.
        /// </summary>
        public static string strFichActuel;

        public static string String1;

        public static string String2;

        public static string String3;

        public static string chEnregPointéPublic;

        public static int nbDeCombattants;

        public static bool Affiche1024;

        public static string NomDuBlanc;

        public static string NomduRouge;

        public static string NumMatch;

        public static string NumMatch2;

        public static string SePrépareBlanc;

        public static string SePrépareRouge;

        public static string NomDuVainqueur;

        public static string NomDuPerdant;

        public static string PointsDuVainqueur;

        public static string PointsDuPerdant;

        public static int Envoyeur;

        public static string[,] TabTemp;

        public static string AfficheFinale;

        public static int[,] TabREPbisAvanceText;

        public static int[,] TabMAINbisAvanceText;

        public static bool DuoDécimalChoisi;

        /// <summary>
        /// This path is built once, when the type initializes. It joins the folder of the running
        /// executable with "\\Terminal.exe".
        /// </summary>
        public static string PathDeTerminal = System.IO.Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath) + "\\Terminal.exe";

        public static string PathDeIxtaZo = System.Windows.Forms.Application.ExecutablePath;

        public static bool Tools = false;

        public static bool Champ = false;

        /// <summary>
        /// LangOut reads the PathDesLangues value under this registry key to find the folder for
        /// Other.chl.
        /// </summary>
        public static string MonRegistre = "HKEY_CURRENT_USER\\Software\\VB and VBA Program Settings\\DortaTro\\UseChoice";

        public static bool FichierLangueChangé = false;

        public static bool Sauter = false;

        public static int TopDemande = 0;

        public static bool ToutChanger = false;

        public static bool OkChanger = true;

        public static bool Annulé = false;

        public static string FichChoisi;

        public static bool ImportRéussi;

        public static string sRép;

        public static string[,] Tab32RIresults = new string[59, 4];

        public static string[,] Tab64DRFresults = new string[79, 4];

        public static string[,] Tab64SRFresults = new string[71, 4];

        public static bool Poule = false;

        public static bool RetourAnnulé = false;

        public static bool FormPasséeEn1024 = false;

        /// <summary>
        /// Each of these two arrays has indices 0 through 300.
        /// </summary>
        public static Control[] TabCtrls = new Control[301];

        public static Control[] TabCtrls2 = new Control[301];

        public static Control[] TabCtrlsDuo = new Control[101];

        /// <summary>
        /// RemplaceStr1ParStr2DansStrSource adds one per call. The between-markers helper adds one
        /// per replaced span.
        /// </summary>
        public static int compteur = 0;

        /// <summary>
        /// OuvreTableau sets this to 2 before loading a file.
        /// </summary>
        public static int gLangueCur;

        /// <summary>
        /// Main uses this folder as the starting folder of its open dialog.
        /// </summary>
        public static string gMainDir = "c:\\DortaTroJudo\\";

        public static string gNomFichCat;

        public static string gPthFichCat;

        public static char[,,] gTab2 = new char[64, 3, 255];

        /// <summary>
        /// MetFichDansgTab replaces this whole array rather than filling it in place. Code that
        /// kept the old reference does not see the loaded lines.
        /// </summary>
        public static string[] gTab = new string[1903];

        public static string[] gTabOrigine = new string[1903];

        /// <summary>
        /// This array has 64 slots, the same count as the entry range ENREGdeb..ENREGfin.
        /// </summary>
        public static string[] ListeChoisie = new string[64];

        public static string Title;

        /// <summary>
        /// OuvreTableau sets Title from gTab[0], TypTab from the trimmed gTab[3], and NomCat from
        /// Title, " - " and gTab[2].
        /// </summary>
        public static string CompetitionType;

        public static string TypTab;

        public static string NomCat;

        public static int nConcurrents;

        public static bool TypTabR20;

        public static bool TypTabR30;

        public static bool TypTabR40;

        public static bool TypTabR50;

        public static bool TypTabR61;

        public static bool TypTabR62;

        public static bool TypTabR84;

        public static bool TypTabR83;

        public static bool TypTabR81;

        public static bool TypTabR86;

        public static bool TypTabR164;

        public static bool TypTabR163;

        public static bool TypTabR161;

        public static bool TypTabR165;

        public static bool TypTabR166;

        public static bool TypTabR324;

        public static bool TypTabR323;

        public static bool TypTabR321;

        public static bool TypTabR325;

        public static bool TypTabR326;

        public static bool TypTabR644;

        public static bool TypTabR641;

        public static bool TypTabR643;

        public static bool TypTabR646;

        public static bool TypTabR128;

        public static bool TypTabDePoules;

        /// <summary>
        /// Opens the category file named on the command line, or chosen in an open dialog, on its
        /// bracket; the program ends when the bracket closes, or at once for a code with no
        /// bracket here.
        /// </summary>
        [STAThread]
        public static void Main()
        {
            Application.EnableVisualStyles();
            // Interaction.Command returns the raw command-line arguments. Trimming them and
            // removing every double quote means a quoted path with spaces arrives as a plain path.
            gPthFichCat = Strings.Replace(Strings.Trim(Interaction.Command()), "\"", "");
            if (Operators.CompareString(gPthFichCat, "", false) == 0)
            {
                OpenFileDialog openFileDialog = new OpenFileDialog
                {
                    InitialDirectory = gMainDir,
                    Filter = "Chp Files(*.chp)|*.chp|All files (*.*)|*.*"
                };
                // If the user cancels the dialog, Main returns before any form is created and the
                // program ends.
                if (openFileDialog.ShowDialog() != DialogResult.OK)
                {
                    return;
                }
                gPthFichCat = openFileDialog.FileName;
            }
            // OuvreTableau returns null for a table code other than 643 or 644. Main then returns
            // without running a message loop.
            Form tableau = OuvreTableau();
            if (tableau != null)
            {
                Application.Run(tableau);
            }
        }

        /// <summary>
        /// Reads the category file gPthFichCat into gTab and gives the bracket of its table code
        /// (gTab[3]): Form64DRF for 643, Form64SRF for 644, none for another code.
        /// </summary>
        public static Form OuvreTableau()
        {
            // English texts, as Terminal's FormMain chooses them.
            gLangueCur = 2;
            ModLang.TabLangCur0 = ModLangDortaTro.TabLangEnglish;
            // File.ReadAllLines throws when the file cannot be read. Nothing here or in Main
            // catches that exception.
            MetFichDansgTab(gPthFichCat);
            TypTab = Strings.Trim(gTab[3]);
            Title = gTab[0];
            NomCat = Title + " - " + gTab[2];
            nConcurrents = 0;
            // Only non-blank lines count, so a file with 12 names and 52 blank entry lines gives
            // nConcurrents = 12. The count is at most 64.
            for (int i = ENREGdeb; i <= ENREGfin; i++)
            {
                if (Strings.Len(Strings.Trim(gTab[i])) > 0)
                {
                    nConcurrents++;
                }
            }
            // The match is exact and case-sensitive after trimming, so " 643 " selects Form64DRF
            // but "643a" returns null.
            switch (TypTab)
            {
                case "643":
                    return new Form64DRF();
                case "644":
                    return new Form64SRF();
                default:
                    return null;
            }
        }

        /// <summary>
        /// Cuts at the last dot, so "cat.v2.txt" gives "cat.v2". A name without a dot is returned as
        /// it is.
        /// </summary>
        public static string SansExt(string ch)
        {
            // InStrRev returns the 1-based position of the last dot, or 0 when there is none.
            int posPoint = Strings.InStrRev(ch, ".", -1, CompareMethod.Binary);
            string result;
            if (posPoint != 0)
            {
                // For ".hidden" the dot is at position 1. Mid then takes zero characters, so the
                // result is an empty string.
                result = Strings.Mid(ch, 1, posPoint - 1);
            }
            else
            {
                result = ch;
            }
            return result;
        }

        /// <summary>
        /// Scans backwards for the last backslash. "c:\dir\file.txt" gives "file.txt". With no
        /// backslash, posBarre ends at 0 and the whole string is returned.
        /// </summary>
        public static string SansPath(string chtp)
        {
            int posBarre = Strings.Len(chtp);
            while (posBarre >= 1)
            {
                if (Operators.CompareString(Strings.Mid(chtp, posBarre, 1), "\\", false) == 0)
                {
                    break;
                }
                posBarre--;
            }
            // A path ending in a backslash, such as "c:\dir\", stops at the last character. The
            // Mid length is then 0, so the result is empty.
            return Strings.Mid(chtp, posBarre + 1, Strings.Len(chtp) - posBarre);
        }

        public static string strToEncodingWindows1252(string ch)
        {
            // This round-trips the string through the windows-1252 code page. Any character with
            // no code in it comes back as "?"; for example, "é" survives but "ł" becomes "?".
            EncoderReplacementFallback encoderFallback = new EncoderReplacementFallback("?");
            DecoderReplacementFallback decoderFallback = new DecoderReplacementFallback("?");
            Encoding encoding = Encoding.GetEncoding("windows-1252", encoderFallback, decoderFallback);
            // Empty input gives a zero-length array and an empty result.
            byte[] bytes = new byte[encoding.GetByteCount(ch)];
            // GetByteCount sized the array exactly, so GetBytes fills it completely. A null string
            // throws inside GetByteCount before reaching this line.
            encoding.GetBytes(ch, 0, ch.Length, bytes, 0);
            return encoding.GetString(bytes);
        }

        public static string strToEncodingWindows1250(string ch)
        {
            // This is the same round trip through windows-1250, so characters missing from that
            // code page become "?".
            EncoderReplacementFallback encoderFallback = new EncoderReplacementFallback("?");
            DecoderReplacementFallback decoderFallback = new DecoderReplacementFallback("?");
            Encoding encoding = Encoding.GetEncoding("windows-1250", encoderFallback, decoderFallback);
            byte[] bytes = new byte[encoding.GetByteCount(ch)];
            encoding.GetBytes(ch, 0, ch.Length, bytes, 0);
            return encoding.GetString(bytes);
        }

        public static string RemplaceStr1ParStr2DansStrSource(string strSource, string Str1, string Str2)
        {
            compteur++;
            // Start 1 and count -1 replace every occurrence. CompareMethod.Binary makes the match
            // case-sensitive.
            return Strings.Replace(strSource, Str1, Str2, 1, -1, CompareMethod.Binary);
        }

        /// <summary>
        /// Keeps everything up to and including Str1, inserts Str3, then Str2, and carries on
        /// scanning after the first Str2 found. For "a[x]b" with "[", "]" and "y": posStr1 = 1,
        /// posStr2 = 3, jusquàStr1 = "a[", depuisStr2 = "]b", résultat becomes "a[y]" and reste
        /// becomes "b", and the result is "a[y]b". An empty Str1, or a Str1 that does not occur,
        /// returns strSource unchanged.
        /// </summary>
        public static string RemplaceCeQuIlyaEntre_Str1_ET_Str2_Par_Str3_Dans_StrSource(string strSource, string Str1, string Str2, string Str3)
        {
            string reste = strSource;
            string résultat = "";
            string jusquàStr1 = "";
            string depuisStr2 = "";
            Demande demande = new Demande();
            string result;
            if (Operators.CompareString(Str1, "", false) == 0)
            {
                result = strSource;
            }
            else if (reste.IndexOf(Str1) < 0)
            {
                result = strSource;
            }
            else
            {
                try
                {
                    while (reste.IndexOf(Str1) >= 0)
                    {
                        int posStr1 = reste.IndexOf(Str1);
                        // Str2 is searched in the whole of reste, not after Str1. An absent Str2
                        // gives -1, and a Str2 at index 0 gives 0; both set posStr2 to the length
                        // of reste, so depuisStr2 is empty and the loop ends after this pass.
                        int posStr2 = reste.IndexOf(Str2);
                        if (posStr2 <= 0)
                        {
                            posStr2 = Strings.Len(reste);
                        }
                        jusquàStr1 = Strings.Mid(reste, 1, posStr1 + Strings.Len(Str1));
                        depuisStr2 = Strings.Mid(reste, posStr2 + 1);
                        // Str2 is appended even when it did not occur. For "a[x" with "[", "]" and
                        // "y", résultat becomes "a[y]", reste becomes empty, and the result is
                        // "a[y]".
                        résultat = résultat + jusquàStr1 + Str3 + Str2;
                        // This skips past Str2 and goes on to the next span. For "a[x]b[z]c" the
                        // second pass turns reste "b[z]c" into "b[y]" plus "c", so the final
                        // result is "a[y]b[y]c".
                        reste = Strings.Mid(depuisStr2, Strings.Len(Str2) + 1);
                        compteur++;
                        if (posStr2 <= 0)
                        {
                            break;
                        }
                    }
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    Interaction.MsgBox(ex.Message, MsgBoxStyle.OkOnly, null);
                    ProjectData.ClearProjectError();
                }
                // After a caught error, the message box has shown it, and the result is whatever
                // was built so far followed by the unprocessed rest.
                result = résultat + reste;
            }
            return result;
        }

        /// <summary>
        /// Replaces gTab with the file's lines, padded up to the 1903 slots when the file is
        /// shorter.
        /// </summary>
        public static void MetFichDansgTab(string nmF)
        {
            // ReadAllLines detects the encoding from a byte order mark and reads UTF-8 otherwise.
            ModuleInit.gTab = System.IO.File.ReadAllLines(nmF);
            // UBound is the line count minus one. A 300-line file gives 299, so the array grows to
            // 1903 slots and slots 300 to 1902 hold null. A file with 1903 lines or more keeps all
            // of its lines.
            if (Information.UBound(ModuleInit.gTab) < gTabfin)
            {
                Array.Resize(ref ModuleInit.gTab, gTabfin + 1);
            }
        }

        public static bool ChangeLangue(ref Array tab)
        {
            // The current table is saved before the dialog opens, so the caller can restore it
            // after a cancel or a failed read.
            ModLang.TabLangCur0Save = ModLang.TabLangCur0;
            bool result = false;
            OpenFileDialog openFileDialog = new OpenFileDialog
            {
                InitialDirectory = ModuleInit.DirLangues,
                Filter = "Lang Files(*.CHL;*.CHT)|*.CHL;*.CHT|All files (*.*)|*.*",
                FilterIndex = 1,
                RestoreDirectory = true
            };
            if (openFileDialog.ShowDialog() == DialogResult.OK)
            {
                try
                {
                    // On success, tab becomes a string array with one slot per line. A read error
                    // is shown in a message box, tab keeps its old value, and the method returns
                    // false.
                    tab = System.IO.File.ReadAllLines(openFileDialog.FileName, Encoding.UTF8);
                    ModuleInit.FichierLangueChangé = true;
                    // The "n = " prefixes are stripped only after the file has read completely.
                    ModuleInit.EnlèveNosDuTablangCur0(ref tab);
                    ModuleInit.strFichActuel = openFileDialog.FileName;
                    result = true;
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    Interaction.MsgBox(ex.Message, MsgBoxStyle.OkOnly, null);
                    ProjectData.ClearProjectError();
                }
            }
            else
            {
                result = false;
            }
            return result;
        }

        private static void EnlèveNosDuTablangCur0(ref Array Tab)
        {
            // Prefixes are stripped only when the first line begins exactly with "0 = ", which is
            // the form LangOut writes. Otherwise every line stays unchanged.
            if (Operators.CompareString(Strings.Mid(Conversions.ToString(NewLateBinding.LateIndexGet(Tab, new object[] { 0 }, null)), 1, 4), "0 = ", false) == 0)
            {
                try
                {
                    int upperBound = Information.UBound(Tab, 1);
                    for (int i = 0; i <= upperBound; i++)
                    {
                        string ligne = Conversions.ToString(NewLateBinding.LateIndexGet(Tab, new object[] { i }, null));
                        // The text starts two characters after the first "=". For "12 = Hello",
                        // InStr gives 4, so Mid starts at 6 and returns "Hello". A line with no
                        // "=" gets InStr 0 and loses only its first character.
                        string sansNuméro = Strings.Mid(ligne, Strings.InStr(ligne, "=", CompareMethod.Binary) + 2);
                        // With LateIndexSet, the last argument is the value to store, so this
                        // writes sansNuméro into slot i.
                        NewLateBinding.LateIndexSet(Tab, new object[] { i, sansNuméro }, null);
                    }
                }
                catch (Exception ex)
                {
                    // Errors are swallowed without a message. Lines already converted stay
                    // converted.
                    ProjectData.SetProjectError(ex);
                    ProjectData.ClearProjectError();
                }
            }
        }

        public static string LigneSansNuméro(string stLigne)
        {
            // This strips the prefix the same way the loop above does, but for one line, and it
            // finds "=" with a text comparison.
            return Strings.Mid(stLigne, Strings.InStr(stLigne, "=", CompareMethod.Text) + 2, Strings.Len(stLigne));
        }

        public static void LangOut(Array Tab)
        {
            // When the PathDesLangues value is absent, the folder string becomes "NoFich".
            string dossierLangues = Conversions.ToString(MyProject.Computer.Registry.GetValue(ModuleInit.MonRegistre, "PathDesLangues", "NoFich"));
            string fichierOther = dossierLangues + "\\Other.chl";
            try
            {
                // Other.chl is written on every call before the save dialog appears, one "i =
                // text" line per slot. A write error is shown, and the method still goes on to the
                // dialog.
                StreamWriter streamWriter = new StreamWriter(fichierOther, false, Encoding.UTF8);
                int upperBound = Information.UBound(Tab, 1);
                for (int i = 0; i <= upperBound; i++)
                {
                    string numéro = Conversions.ToString(i) + " = ";
                    streamWriter.WriteLine(Operators.ConcatenateObject(numéro, NewLateBinding.LateIndexGet(Tab, new object[] { i }, null)));
                }
                streamWriter.Close();
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Interaction.MsgBox(ex.Message, MsgBoxStyle.OkOnly, null);
                ProjectData.ClearProjectError();
            }
            SaveFileDialog saveFileDialog = new SaveFileDialog
            {
                FileName = System.IO.Path.GetFileName(ModuleInit.strFichActuel),
                InitialDirectory = Conversions.ToString(Operators.CompareString(ModuleInit.PathAct, ModuleInit.DirLangues, false) == 0)
            };
            string filter;
            // Tools is tested before Champ, so when both are true the IxtaZo filter wins.
            if (ModuleInit.Tools)
            {
                filter = "IxtaZo Lang Files(*.CHT)|*.CHT|All files (*.*)|*.*";
            }
            else if (ModuleInit.Champ)
            {
                filter = "DortaTro Lang Files(*.CHL)|*.CHL|All files (*.*)|*.*";
            }
            else
            {
                filter = "Lang Files(*.CHL;*.CHT)|*.CHL;*.CHT|All files (*.*)|*.*";
            }
            saveFileDialog.Filter = filter;
            saveFileDialog.FilterIndex = 3;
            saveFileDialog.RestoreDirectory = true;
            if (saveFileDialog.ShowDialog() == DialogResult.OK)
            {
                try
                {
                    // The chosen file gets the same numbered format, so ChangeLangue can read it
                    // back and strip the numbers.
                    StreamWriter streamWriter = new StreamWriter(saveFileDialog.FileName, false, Encoding.UTF8);
                    int upperBound = Information.UBound(Tab, 1);
                    for (int i = 0; i <= upperBound; i++)
                    {
                        string numéro = Conversions.ToString(i) + " = ";
                        streamWriter.WriteLine(Operators.ConcatenateObject(numéro, NewLateBinding.LateIndexGet(Tab, new object[] { i }, null)));
                    }
                    streamWriter.Close();
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    Interaction.MsgBox(ex.Message, MsgBoxStyle.OkOnly, null);
                    ProjectData.ClearProjectError();
                }
            }
        }

        public static int intDébutDePodium()
        {
            // The switch depends on the trimmed length of gTab[9], the last header slot. Lengths
            // 2, 4, 8 and 16 give fixed values. Length 0 falls back to the table code in gTab[3].
            // Any other length returns 0.
            switch (Strings.Len(Strings.Trim(ModuleInit.gTab[9])))
            {
                case 0:
                    {
                        // For example, a blank gTab[9] with gTab[3] = "643" gives 456. Codes with
                        // no branch here, such as "62" or "128", reach the break and return 0.
                        string strA = Strings.Trim(ModuleInit.gTab[3]);
                        if (Operators.CompareString(strA, "20", false) == 0)
                        {
                            return 270;
                        }
                        if (Operators.CompareString(strA, "30", false) == 0 || Operators.CompareString(strA, "40", false) == 0 || Operators.CompareString(strA, "50", false) == 0 || Operators.CompareString(strA, "61", false) == 0)
                        {
                            return 350;
                        }
                        if (Operators.CompareString(strA, "81", false) == 0 || Operators.CompareString(strA, "83", false) == 0 || Operators.CompareString(strA, "84", false) == 0)
                        {
                            return 296;
                        }
                        if (Operators.CompareString(strA, "161", false) == 0)
                        {
                            return 350;
                        }
                        if (Operators.CompareString(strA, "163", false) == 0 || Operators.CompareString(strA, "164", false) == 0 || Operators.CompareString(strA, "165", false) == 0)
                        {
                            return 338;
                        }
                        if (Operators.CompareString(strA, "321", false) == 0)
                        {
                            return 360;
                        }
                        if (Operators.CompareString(strA, "323", false) == 0 || Operators.CompareString(strA, "324", false) == 0 || Operators.CompareString(strA, "325", false) == 0)
                        {
                            return 355;
                        }
                        if (Operators.CompareString(strA, "643", false) == 0 || Operators.CompareString(strA, "644", false) == 0)
                        {
                            return 456;
                        }
                        break;
                    }
                // A four-character gTab[9] such as "ABCD" gives 276, whatever the table code is.
                case 2:
                    return 274;
                case 4:
                    return 276;
                case 8:
                    return 288;
                case 16:
                    return 312;
            }
            return 0;
        }
    }
}
