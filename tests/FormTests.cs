using System;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using WindowsApplication1;
using Xunit;

// The forms, Application.OpenForms, the settings and the current directory are shared.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

public class FormTests
{
    internal static T Find<T>(Control root, Func<T, bool> match) where T : Control
    {
        foreach (Control c in root.Controls)
        {
            T found = c is T t && match(t) ? t : Find(c, match);
            if (found != null) return found;
        }
        return null;
    }

    internal static Form1 ShowForm()
    {
        Form1 form = new Form1();
        form.Show();
        return form;
    }

    internal static void Click(Form1 form, string button)
    {
        ((Button)form.Controls.Find(button, true)[0]).PerformClick();
    }

    internal static string Box(Form1 form, string box)
    {
        return form.Controls.Find(box, true)[0].Text;
    }

    // Acts on the first window that is not Form1 (a dialog or message box) once the click opens it.
    internal static void OnDialog(Action<Form> act)
    {
        Timer timer = new Timer { Interval = 200 };
        timer.Tick += (sender, e) =>
        {
            Form dialog = Application.OpenForms.Cast<Form>().FirstOrDefault(f => !(f is Form1));
            if (dialog == null) return;
            timer.Stop();
            act(dialog);
        };
        timer.Start();
    }

    internal static string TempFolder()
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
        idle = (sender, e) =>
        {
            Application.Idle -= idle;
            Form1 form = Application.OpenForms.OfType<Form1>().Single();
            form.Controls.Find("TextBox2", true)[0].Text = path;
            form.Close();
        };
        Application.Idle += idle;

        typeof(Form1).Assembly.EntryPoint.Invoke(null, null);

        My.MySettings.Default.Reload();
        Assert.Equal(path, My.MySettings.Default.TextBox2);
        Assert.Equal(path, Box(new Form1(), "TextBox2"));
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
            Find<ComboBox>(dialog, c => c.DropDownStyle == ComboBoxStyle.DropDown).Text = chosen;
            Find<Button>(dialog, b => b.Text == "Open").PerformClick();
        });

        Click(form, button);

        Assert.Equal(chosen, Box(form, box));
        Assert.Equal(chosen, My.MySettings.Default[box]);
        form.Close();
    }

    [Fact]
    public void ResetEmptiesTheSlotAndItsSetting()
    {
        Form1 form = ShowForm();
        form.Controls.Find("TextBox1", true)[0].Text = "/decks/dropped.nas";

        Click(form, "Button5");

        Assert.Equal("", Box(form, "TextBox1"));
        Assert.Equal("", My.MySettings.Default.TextBox1);
        form.Close();
    }
}
