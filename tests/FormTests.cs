/*
 * Drives Form1 under xUnit to check that box values persist in My.MySettings, that file dialogs
 * and reset change a slot and its setting, that analysis start runs each filled deck through a
 * solver, and that stop ends a running solver. Tests share helpers: ShowForm makes a visible form,
 * Named finds a control by name, and Click presses a button. OnDialog arms a shared timer that
 * answers any dialog the click opens. Dispose ends each test with the timer gone and no window
 * open.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Reflection;
using System.Linq;
using System.Windows.Forms;
using WindowsApplication1;
using Xunit;

// The forms, Application.OpenForms, the settings and the current directory are shared.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

public class FormTests : IDisposable
{
    /// <summary>
    /// A Windows Forms timer ticks on the UI message loop, which keeps running inside a modal
    /// dialog, so it can act while PerformClick is still blocked.
    /// </summary>
    readonly Timer dialogTimer = new Timer { Interval = 200 };

    // Each test ends with no window open and no dialog handler pending, whether it passed or not.
    public void Dispose()
    {
        dialogTimer.Dispose();
        // The list copy is needed because closing a form removes it from Application.OpenForms
        // during the loop.
        foreach (Form form in Application.OpenForms.Cast<Form>().ToList()) form.Close();
    }

    static T Find<T>(Control root, Func<T, bool> match) where T : Control
    {
        foreach (Control c in root.Controls)
        {
            // Depth-first: a matching control wins, otherwise its children are searched, so the
            // first match in control order is returned, or null.
            T found = c is T t && match(t) ? t : Find(c, match);
            if (found != null) return found;
        }
        return null;
    }

    static Form1 ShowForm()
    {
        Form1 form = new Form1();
        form.Show();
        return form;
    }

    static Control Named(Form1 form, string name)
    {
        // The search covers all descendants; [0] throws IndexOutOfRangeException when no control
        // has that name.
        return form.Controls.Find(name, true)[0];
    }

    static void Click(Form1 form, string button)
    {
        ((Button)Named(form, button)).PerformClick();
    }

    static void Fill(Form1 form, params string[] solverAndSlots)
    {
        // Value i goes to TextBox i, so the first value fills TextBox0, the solver box here, and
        // the rest fill the deck slots.
        for (int i = 0; i < solverAndSlots.Length; i++)
            Named(form, "TextBox" + i).Text = solverAndSlots[i];
    }

    // Acts on the first window that is not Form1 (a dialog or message box) once the click opens it.
    void OnDialog(Action<Form> act)
    {
        // xUnit makes a new instance per test, so handlers added here never reach another test's
        // timer.
        dialogTimer.Tick += (sender, e) =>
        {
            Form dialog = Application.OpenForms.Cast<Form>().FirstOrDefault(f => !(f is Form1));
            if (dialog == null) return;
            // Stopping first keeps later ticks from acting on the same dialog again.
            dialogTimer.Stop();
            act(dialog);
        };
        dialogTimer.Start();
    }

    static string TempFolder()
    {
        string folder = Path.Combine(Path.GetTempPath(), "batch test " + Guid.NewGuid().ToString("N"));
        Directory.CreateDirectory(folder);
        return folder;
    }

    [Fact]
    public void StartRemembersBoxesBetweenSessions()
    {
        string path = "/decks/remembered-" + Guid.NewGuid().ToString("N") + ".nas";
        EventHandler idle = null;
        // Idle fires once Main's message loop runs; unsubscribing first makes it run once, and
        // closing the form ends Application.Run so the save in Main happens.
        idle = (sender, e) =>
        {
            Application.Idle -= idle;
            Form1 form = Application.OpenForms.OfType<Form1>().Single();
            Named(form, "TextBox2").Text = path;
            form.Close();
        };
        Application.Idle += idle;

        typeof(Form1).Assembly.EntryPoint.Invoke(null, null);

        // Reload rereads stored values, so the check covers what was saved, not the in-memory
        // copy.
        My.MySettings.Default.Reload();
        Assert.Equal(path, My.MySettings.Default.TextBox2);
        Assert.Equal(path, Named(new Form1(), "TextBox2").Text);
    }

    [Theory]
    [InlineData("Button4", "TextBox1", "deck.nas")]
    [InlineData("Button1", "TextBox0", "nastran.exe")]
    public void SelectPutsTheChosenFileInTheBoxAndSetting(string button, string box, string file)
    {
        string chosen = Path.Combine(TempFolder(), file);
        File.WriteAllText(chosen, "");
        Form1 form = ShowForm();
        OnDialog(dialog =>
        {
            // The test uses the dialog's one editable combo box as the file-name field.
            Find<ComboBox>(dialog, c => c.DropDownStyle == ComboBoxStyle.DropDown).Text = chosen;
            Find<Button>(dialog, b => b.Text == "Open").PerformClick();
        });

        Click(form, button);

        Assert.Equal(chosen, Named(form, box).Text);
        // The indexer reads the setting named after the box, matching each theory row.
        Assert.Equal(chosen, My.MySettings.Default[box]);
    }

    [Fact]
    public void ResetEmptiesTheSlotAndItsSetting()
    {
        Form1 form = ShowForm();
        Named(form, "TextBox1").Text = "/decks/dropped.nas";

        Click(form, "Button5");

        Assert.Equal("", Named(form, "TextBox1").Text);
        Assert.Equal("", My.MySettings.Default.TextBox1);
    }

    // A deck with the given number of bulk data entries, beside a comment line the solver leaves out.
    static string Deck(string folder, string job, int entries)
    {
        string deck = Path.Combine(folder, job + ".nas");
        File.WriteAllText(deck, "SOL 101\nCEND\nBEGIN BULK\n$ grids\n"
            + string.Concat(Enumerable.Range(1, entries).Select(i => "GRID," + i + ",,0.,0.,0.\n")) + "ENDDATA\n");
        return deck;
    }

    static readonly string Solver = Path.GetFullPath(
        Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/nastran.exe"));

    [Fact]
    public void AnalysisStartRunsEachFilledSlotThroughTheSolver()
    {
        string folder = TempFolder();
        string first = Deck(folder, "first", 2), third = Deck(folder, "third", 3);
        Form1 form = ShowForm();
        // Slots 2, 4 and 5 stay empty, so exactly two reports are expected.
        Fill(form, Solver, first, "", third, "", "");
        OnDialog(box => box.Close());

        Click(form, "Button2");

        // The expiry check closed the window; as the code stands, the runs still go ahead.
        Assert.True(form.IsDisposed);
        Assert.Contains("BULK DATA ENTRIES 2", File.ReadAllText(Path.Combine(folder, "first.f06")));
        Assert.Contains("BULK DATA ENTRIES 3", File.ReadAllText(Path.Combine(folder, "third.f06")));
        Assert.Equal(2, Directory.GetFiles(folder, "*.f06").Length);
    }

    [Fact]
    public void AnalysisStartWithoutSolverPathFailsBeforeAnyRun()
    {
        string folder = TempFolder();
        Form1 form = ShowForm();
        Fill(form, "", Deck(folder, "only", 1), "", "", "", "");

        // The test expects the ArgumentException to escape the click; no .f06 file shows no deck
        // ran.
        Assert.Throws<ArgumentException>(() => Click(form, "Button2"));
        Assert.Empty(Directory.GetFiles(folder, "*.f06"));
    }

    [Fact]
    public void StopKillsTheRunningSolver()
    {
        string solver = Path.Combine(TempFolder(), "nastran");
        // A copy of sleep named nastran gives a 60-second process under that name.
        File.Copy("/bin/sleep", solver);
        Process run = Process.Start(new ProcessStartInfo(solver, "60") { UseShellExecute = false });

        // The handler is non-public, so it is called through reflection with a null sender.
        typeof(Form1).GetMethod("Button3_Click_1", BindingFlags.NonPublic | BindingFlags.Instance)
            .Invoke(ShowForm(), new object[] { null, EventArgs.Empty });

        // True only if the process ends within 5 seconds instead of running its 60.
        Assert.True(run.WaitForExit(5000));
    }
}
