/*
 * Runs the job while a Windows Forms timer polls the open forms every 100 ms and answers each
 * modal one; the timer's ticks run on the UI thread inside the modal loop the job starts. Vus
 * keeps its lines from every call until a test clears it.
 */
using System;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;

namespace IxtaZo.Tests
{
    // Test helper: answers the modal windows a job opens. A file dialog gets the given path and
    // its Open/Save button; any other modal window (a MsgBox) is recorded and closed.
    internal static class Dialogues
    {
        public static string Vus = "";

        public static void Répond(string chemin, Action action)
        {
            Timer t = new Timer { Interval = 100 };
            t.Tick += (s, e) =>
            {
                // The list is copied first because closing a form changes OpenForms during the
                // loop.
                foreach (Form f in Application.OpenForms.Cast<Form>().ToList())
                {
                    if (!f.Modal) continue;
                    FieldInfo owner = f.GetType().GetField("owner", BindingFlags.NonPublic | BindingFlags.Instance);
                    FileDialog dlg = owner == null ? null : owner.GetValue(f) as FileDialog;
                    // With a null path, a file dialog is closed like a message box, which cancels
                    // it.
                    if (dlg != null && chemin != null)
                    {
                        ((ComboBox)typeof(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(dlg)).Text = chemin;
                        ((Button)typeof(FileDialog).GetField("openSaveButton", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(dlg)).PerformClick();
                    }
                    else
                    {
                        FieldInfo msg = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance);
                        // Each line is caption|text; the text is empty when the form has no
                        // msgbox_text field.
                        Vus += f.Text + "|" + (msg == null ? "" : (string)msg.GetValue(f)) + "\n";
                        f.Close();
                    }
                }
            };
            t.Start();
            try
            {
                action();
            }
            finally
            {
                // Stopped in finally, so a failing job leaves no timer to answer a later test's
                // windows.
                t.Stop();
                t.Dispose();
            }
        }
    }
}
