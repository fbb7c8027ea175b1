using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

namespace BackupRestore.Tests;

public class Form1Tests
{
    const string Locked = "The component is not unlocked: UnlockComponent refused the unlock code.";

    // Clicks the button like a user and returns the text of the message box it opens, closing it.
    static string Click(Form1 form, Button button)
    {
        string text = null;
        var timer = new Timer { Interval = 50 };
        timer.Tick += (s, e) =>
        {
            var box = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.GetType().Name == "MessageBoxForm");
            if (box == null) return;
            text = (string)box.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(box);
            box.Close();
        };
        timer.Start();
        button.PerformClick();
        timer.Dispose();
        return text;
    }

    static Form1 Show()
    {
        var form = new Form1();
        form.Show();
        return form;
    }

    [Fact]
    public void Backup_NeedsPasswordAndLocation_ThenEndsAtLicenceRefusal()
    {
        using var form = Show();
        var target = Path.Combine(Path.GetTempPath(), "br-test.rbak");
        File.Delete(target);
        form.TextBoxX1.Text = target;
        form.TextBoxX2.Text = "  ";
        Assert.Equal("Please enter a valid password and then try again.", Click(form, form.ButtonX2));
        form.TextBoxX1.Text = "";
        form.TextBoxX2.Text = "pw";
        Assert.Equal("Please select a location first.", Click(form, form.ButtonX2));
        form.TextBoxX1.Text = target;
        Assert.Equal(Locked, Click(form, form.ButtonX2));
        Assert.False(File.Exists(target));
        Assert.Equal("pw", form.TextBoxX2.Text);
    }

    [Fact]
    public void Restore_NeedsPasswordAndFile_ThenReportsWrongPassword()
    {
        using var form = Show();
        form.SuperTabControl1.SelectedTabIndex = 1;
        var file = Path.GetTempFileName();
        form.TextBoxX4.Text = file;
        Assert.Equal("Please enter a password and then try again.", Click(form, form.ButtonX3));
        form.TextBoxX3.Text = "pw";
        form.TextBoxX4.Text = file + ".missing";
        Assert.Equal("Please select your backup file path and then try again.", Click(form, form.ButtonX3));
        form.TextBoxX4.Text = file;
        Assert.Equal("Your given password is not correct. Please check your password and then try again.", Click(form, form.ButtonX3));
        File.Delete(file);
    }
}
