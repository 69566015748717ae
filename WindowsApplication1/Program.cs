using System;
using System.Windows.Forms;
namespace WindowsApplication1
{
    static class Program
    {
        [STAThread]
        static void Main()
        {
            Application.EnableVisualStyles();
            Form1 form = new Form1();
            // The settings class saves on My.Application.Shutdown only in a WindowsForms-type VB
            // project, so the boxes' settings are saved here when the window closes.
            form.FormClosed += (sender, e) => global::My.MySettings.Default.Save();
            Application.Run(form);
        }
    }
}
