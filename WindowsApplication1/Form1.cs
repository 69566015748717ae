/*
 * Runs a small batch launcher for the solver. One text box holds the solver executable path and
 * five slots (001 to 005) hold input deck paths, all bound by the designer to My.MySettings so
 * their values move to and from application settings. Each slot has a Select handler that fills
 * its text box from a file dialog and a Reset handler that clears it. The analysis handler walks
 * the slots in order, skips empty ones, and runs each deck through cmd.exe from the solver's
 * folder. It waits for each run to exit before starting the next, then reports completion.
 */
using Microsoft.VisualBasic;
using System;
using System.Diagnostics;
using System.Windows.Forms;
namespace WindowsApplication1
{
    public partial class Form1 : Form
    {
        /// <summary>
        /// Runs once when the form first loads; together with the fixed single border set in the
        /// designer, this keeps the window at its laid-out size.
        /// </summary>
        private void Form1_Load(object sender, EventArgs e)
        {
            MaximizeBox = false;
        }

        /// <summary>
        /// Lets the user pick the solver executable for TextBox0; only the directory part of this
        /// path is used later, as the working directory for each run.
        /// </summary>
        private void Button1_Click(object sender, EventArgs e)
        {
            OpenFileDialog OpenFileDialog1 = new OpenFileDialog();
            OpenFileDialog1.FileName = "nastran.exe";
            OpenFileDialog1.InitialDirectory = "";
            OpenFileDialog1.Filter = "nastran engine(nastran.exe)|nastran.exe|All files(*.*)|*.*";
            // Index 1 is the first filter pair, so the dialog opens showing only files named
            // nastran.exe; the second pair allows any file.
            OpenFileDialog1.FilterIndex = 1;
            OpenFileDialog1.Title = "開くファイルを選択してください";
            // Puts the process current directory back after the dialog closes, so browsing does
            // not change how relative deck paths resolve later in Button2_Click.
            OpenFileDialog1.RestoreDirectory = true;
            // With both checks on, OK comes back only for a path that exists, so TextBox0 receives
            // an existing file or stays unchanged on Cancel.
            OpenFileDialog1.CheckFileExists = true;
            OpenFileDialog1.CheckPathExists = true;

            if (OpenFileDialog1.ShowDialog() == DialogResult.OK)
            {
                Console.WriteLine(OpenFileDialog1.FileName);
                TextBox0.Text = OpenFileDialog1.FileName;
            }

        }

        /// <summary>
        /// Select for slot 001: restores the white background first, then fills TextBox1 only when
        /// the dialog returns OK, so Cancel keeps the previous path. Buttons 6, 8, 3 and 11 repeat
        /// this for slots 002 to 005.
        /// </summary>
        private void Button4_Click(object sender, EventArgs e)
        {
            TextBox1.BackColor = System.Drawing.Color.White;

            OpenFileDialog OpenFileDialog1 = new OpenFileDialog();
            // The wildcard prefilled in the name box acts as a pattern, listing .nas files until
            // the user types a name.
            OpenFileDialog1.FileName = "*.nas";
            OpenFileDialog1.InitialDirectory = "";
            OpenFileDialog1.Filter = "nastran files (*.nas)|*.nas|All files(*.*)|*.*";
            OpenFileDialog1.FilterIndex = 1;
            OpenFileDialog1.Title = "開くファイルを選択してください";
            OpenFileDialog1.RestoreDirectory = true;
            OpenFileDialog1.CheckFileExists = true;
            OpenFileDialog1.CheckPathExists = true;

            if (OpenFileDialog1.ShowDialog() == DialogResult.OK)
            {
                Console.WriteLine(OpenFileDialog1.FileName);
                TextBox1.Text = OpenFileDialog1.FileName;
            }
        }

        /// <summary>
        /// Reset for slot 001: an empty text makes Button2_Click skip this slot. Buttons 7, 9, 10
        /// and 12 do the same for slots 002 to 005.
        /// </summary>
        private void Button5_Click(object sender, EventArgs e)
        {
            TextBox1.Text = "";
            TextBox1.BackColor = System.Drawing.Color.White;
        }

        private void Button6_Click(object sender, EventArgs e)
        {
            TextBox2.BackColor = System.Drawing.Color.White;

            OpenFileDialog OpenFileDialog1 = new OpenFileDialog();
            OpenFileDialog1.FileName = "*.nas";
            OpenFileDialog1.InitialDirectory = "";
            OpenFileDialog1.Filter = "nastran files (*.nas)|*.nas|All files(*.*)|*.*";
            OpenFileDialog1.FilterIndex = 1;
            OpenFileDialog1.Title = "開くファイルを選択してください";
            OpenFileDialog1.RestoreDirectory = true;
            OpenFileDialog1.CheckFileExists = true;
            OpenFileDialog1.CheckPathExists = true;

            if (OpenFileDialog1.ShowDialog() == DialogResult.OK)
            {
                Console.WriteLine(OpenFileDialog1.FileName);
                TextBox2.Text = OpenFileDialog1.FileName;
            }
        }

        private void Button7_Click(object sender, EventArgs e)
        {
            TextBox2.Text = "";
            TextBox2.BackColor = System.Drawing.Color.White;
        }

        private void Button8_Click(object sender, EventArgs e)
        {
            TextBox3.BackColor = System.Drawing.Color.White;

            OpenFileDialog OpenFileDialog1 = new OpenFileDialog();
            OpenFileDialog1.FileName = "*.nas";
            OpenFileDialog1.InitialDirectory = "";
            OpenFileDialog1.Filter = "nastran files (*.nas)|*.nas|All files(*.*)|*.*";
            OpenFileDialog1.FilterIndex = 1;
            OpenFileDialog1.Title = "開くファイルを選択してください";
            OpenFileDialog1.RestoreDirectory = true;
            OpenFileDialog1.CheckFileExists = true;
            OpenFileDialog1.CheckPathExists = true;

            if (OpenFileDialog1.ShowDialog() == DialogResult.OK)
            {
                Console.WriteLine(OpenFileDialog1.FileName);
                TextBox3.Text = OpenFileDialog1.FileName;
            }
        }

        private void Button9_Click(object sender, EventArgs e)
        {
            TextBox3.Text = "";
            TextBox3.BackColor = System.Drawing.Color.White;
        }

        private void Button3_Click(object sender, EventArgs e)
        {
            TextBox4.BackColor = System.Drawing.Color.White;

            OpenFileDialog OpenFileDialog1 = new OpenFileDialog();
            OpenFileDialog1.FileName = "*.nas";
            OpenFileDialog1.InitialDirectory = "";
            OpenFileDialog1.Filter = "nastran files (*.nas)|*.nas|All files(*.*)|*.*";
            OpenFileDialog1.FilterIndex = 1;
            OpenFileDialog1.Title = "開くファイルを選択してください";
            OpenFileDialog1.RestoreDirectory = true;
            OpenFileDialog1.CheckFileExists = true;
            OpenFileDialog1.CheckPathExists = true;

            if (OpenFileDialog1.ShowDialog() == DialogResult.OK)
            {
                Console.WriteLine(OpenFileDialog1.FileName);
                TextBox4.Text = OpenFileDialog1.FileName;
            }
        }

        private void Button10_Click(object sender, EventArgs e)
        {
            TextBox4.Text = "";
            TextBox4.BackColor = System.Drawing.Color.White;
        }

        private void Button11_Click(object sender, EventArgs e)
        {
            TextBox5.BackColor = System.Drawing.Color.White;

            OpenFileDialog OpenFileDialog1 = new OpenFileDialog();
            OpenFileDialog1.FileName = "*.nas";
            OpenFileDialog1.InitialDirectory = "";
            OpenFileDialog1.Filter = "nastran files (*.nas)|*.nas|All files(*.*)|*.*";
            OpenFileDialog1.FilterIndex = 1;
            OpenFileDialog1.Title = "開くファイルを選択してください";
            OpenFileDialog1.RestoreDirectory = true;
            OpenFileDialog1.CheckFileExists = true;
            OpenFileDialog1.CheckPathExists = true;

            if (OpenFileDialog1.ShowDialog() == DialogResult.OK)
            {
                Console.WriteLine(OpenFileDialog1.FileName);
                TextBox5.Text = OpenFileDialog1.FileName;
            }
        }

        private void Button12_Click(object sender, EventArgs e)
        {
            TextBox5.Text = "";
            TextBox5.BackColor = System.Drawing.Color.White;
        }

        /// <summary>
        /// Runs the filled slots one at a time against the solver chosen in TextBox0, then shows a
        /// message.
        /// </summary>
        private void Button2_Click(object sender, EventArgs e)
        {
            int e_day;
            string ChangeDate;

            ChangeDate = "2011/08/25";
            // DateDiff with "d" counts day boundaries from the fixed cutoff to today's date, both
            // given as yyyy/MM/dd strings; checked makes an out-of-range count throw rather than
            // wrap.
            e_day = checked((int)DateAndTime.DateDiff("d", ChangeDate, DateAndTime.Now.ToString("yyyy/MM/dd")));

            // Zero means today is the cutoff day and a positive count means later; in either case
            // the form is asked to close.
            if (e_day >= 0)
            {
                this.Close();
            }

            if (TextBox1.Text != "")
            {
                // The deck path is made absolute before the working directory changes below, so a
                // relative path resolves against whatever directory is current at that moment;
                // after the first run, that is the solver folder.
                string deckPath = System.IO.Path.GetFullPath(TextBox1.Text);
                string exeFolder = System.IO.Path.GetDirectoryName(TextBox0.Text);
                // Making the solver's folder current lets cmd.exe find the bare nastran command
                // there, since cmd searches the current directory before PATH.
                System.IO.Directory.SetCurrentDirectory(exeFolder);
                // Wait set to true with timeout -1 blocks this UI thread until cmd.exe exits, so
                // decks run strictly one after another and the form does not respond meanwhile.
                // The quotes keep a deck path containing spaces as one argument.
                Interaction.Shell(@"C:\Windows\system32\cmd.exe /c nastran """ + deckPath + "\"", AppWinStyle.NormalFocus, true,-1);
                
            }
            // A fixed two-second pause follows each of the first four slots even when a slot is
            // empty, so every click adds eight seconds of waiting in all.
            System.Threading.Thread.Sleep(2000);
            if (TextBox2.Text != "")
            {
                string deckPath = System.IO.Path.GetFullPath(TextBox2.Text);
                string exeFolder = System.IO.Path.GetDirectoryName(TextBox0.Text);
                System.IO.Directory.SetCurrentDirectory(exeFolder);
                Interaction.Shell(@"C:\Windows\system32\cmd.exe /c nastran """ + deckPath + "\"", AppWinStyle.NormalFocus, true, -1);
            }
            System.Threading.Thread.Sleep(2000);
            if (TextBox3.Text != "")
            {
                string deckPath = System.IO.Path.GetFullPath(TextBox3.Text);
                string exeFolder = System.IO.Path.GetDirectoryName(TextBox0.Text);
                System.IO.Directory.SetCurrentDirectory(exeFolder);
                Interaction.Shell(@"C:\Windows\system32\cmd.exe /c nastran """ + deckPath + "\"", AppWinStyle.NormalFocus, true,-1);
            }
            System.Threading.Thread.Sleep(2000);
            if (TextBox4.Text != "")
            {
                string deckPath = System.IO.Path.GetFullPath(TextBox4.Text);
                string exeFolder = System.IO.Path.GetDirectoryName(TextBox0.Text);
                System.IO.Directory.SetCurrentDirectory(exeFolder);
                Interaction.Shell(@"C:\Windows\system32\cmd.exe /c nastran """ + deckPath + "\"", AppWinStyle.NormalFocus, true,-1);
            }
            System.Threading.Thread.Sleep(2000);
            if (TextBox5.Text != "")
            {
                string deckPath = System.IO.Path.GetFullPath(TextBox5.Text);
                string exeFolder = System.IO.Path.GetDirectoryName(TextBox0.Text);
                System.IO.Directory.SetCurrentDirectory(exeFolder);
                Interaction.Shell(@"C:\Windows\system32\cmd.exe /c nastran """ + deckPath + "\"", AppWinStyle.NormalFocus, true, -1);
            }
            // Reached only after each non-empty slot's run has exited, because every Shell call
            // waited for its process.
            MessageBox.Show("analysis completed");
        } 

        /// <summary>
        /// Ends every running process named nastran; GetProcessesByName matches the process name
        /// without the .exe extension.
        /// </summary>
        private void Button3_Click_1(object sender, EventArgs e)
        {
            foreach (Process p in Process.GetProcessesByName("nastran"))
                p.Kill();
        }
    }
}
