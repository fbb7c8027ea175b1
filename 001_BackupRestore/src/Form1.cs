/*
 * Backs up and restores the ResData folder under the user's application data directory as a
 * password-protected zip archive, using the Chilkat Zip class. InitializeComponent builds three
 * tabs (backup, restore, tutorial) and assigns every control through its property. The button
 * property setters attach the Click handlers during that assignment, so the constructor must run
 * it before any click can be handled. A backup click zips ResData recursively into the path chosen
 * in the save dialog. A restore click opens the chosen archive with the typed password and
 * extracts it back into ResData. The tutorial buttons start documents kept beside the executable.
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Chilkat;
using DevComponents.DotNetBar;
using DevComponents.DotNetBar.Controls;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace BackupRestore;

[DesignerGenerated]
public class Form1 : Office2007Form
{
    /// <summary>
    /// Designer container released in Dispose; Dispose checks it for null before using it.
    /// </summary>
    private IContainer components;

    /// <summary>
    /// Each backing field is hidden from the debugger and read and written only through the
    /// property named in its AccessedThroughProperty attribute.
    /// </summary>
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    [AccessedThroughProperty("GroupPanel1")]
    private GroupPanel _GroupPanel1;

    [AccessedThroughProperty("ReflectionLabel1")]
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private ReflectionLabel _ReflectionLabel1;

    [AccessedThroughProperty("Bar1")]
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private Bar _Bar1;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    [AccessedThroughProperty("SuperTabControl1")]
    private SuperTabControl _SuperTabControl1;

    [AccessedThroughProperty("SuperTabControlPanel1")]
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private SuperTabControlPanel _SuperTabControlPanel1;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    [AccessedThroughProperty("SuperTabItem1")]
    private SuperTabItem _SuperTabItem1;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    [AccessedThroughProperty("SuperTabControlPanel3")]
    private SuperTabControlPanel _SuperTabControlPanel3;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    [AccessedThroughProperty("SuperTabItem3")]
    private SuperTabItem _SuperTabItem3;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    [AccessedThroughProperty("SuperTabControlPanel2")]
    private SuperTabControlPanel _SuperTabControlPanel2;

    [AccessedThroughProperty("SuperTabItem2")]
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private SuperTabItem _SuperTabItem2;

    [AccessedThroughProperty("FolderBrowserDialog1")]
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private FolderBrowserDialog _FolderBrowserDialog1;

    [AccessedThroughProperty("ButtonX2")]
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private ButtonX _ButtonX2;

    [AccessedThroughProperty("SaveFileDialog1")]
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private SaveFileDialog _SaveFileDialog1;

    [AccessedThroughProperty("OpenFileDialog1")]
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private OpenFileDialog _OpenFileDialog1;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    [AccessedThroughProperty("TextBoxX2")]
    private TextBoxX _TextBoxX2;

    [AccessedThroughProperty("LabelX2")]
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private LabelX _LabelX2;

    [AccessedThroughProperty("TextBoxX3")]
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private TextBoxX _TextBoxX3;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    [AccessedThroughProperty("LabelX3")]
    private LabelX _LabelX3;

    [AccessedThroughProperty("LabelX4")]
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private LabelX _LabelX4;

    [AccessedThroughProperty("ButtonX3")]
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private ButtonX _ButtonX3;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    [AccessedThroughProperty("ButtonX4")]
    private ButtonX _ButtonX4;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    [AccessedThroughProperty("TextBoxX4")]
    private TextBoxX _TextBoxX4;

    [AccessedThroughProperty("ButtonX6")]
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private ButtonX _ButtonX6;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    [AccessedThroughProperty("ButtonX5")]
    private ButtonX _ButtonX5;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    [AccessedThroughProperty("LabelX1")]
    private LabelX _LabelX1;

    [AccessedThroughProperty("ButtonX1")]
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private ButtonX _ButtonX1;

    [AccessedThroughProperty("TextBoxX1")]
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private TextBoxX _TextBoxX1;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    [AccessedThroughProperty("LabelX5")]
    private LabelX _LabelX5;

    /// <summary>
    /// InitializeComponent assigns controls through their properties rather than the fields, which
    /// is what hooks the Click handlers for ButtonX1 through ButtonX6.
    /// </summary>
    public Form1()
    {
        InitializeComponent();
    }

    /// <summary>
    /// Checks the password before the target path, so with both empty only the password message
    /// appears. The password check trims, so "   " is rejected, but "  ab " passes and the
    /// untrimmed text, spaces included, becomes the archive password that a restore must match
    /// exactly. TextBoxX1 is read-only, so its value can only come from ButtonX1_Click.
    /// </summary>
    private void ButtonX2_Click(object sender, EventArgs e)
    {
        if (Strings.Trim(TextBoxX2.Text) == "")
        {
            Interaction.MsgBox("Please enter a valid password and then try again.");
            TextBoxX2.Focus();
        }
        else
        {
            if (TextBoxX1.Text == "")
            {
                Interaction.MsgBox("Please select a location first.");
            }
            else
            {
                // A new Zip is created for each click. NewZip only names the output file; nothing
                // is written until WriteZipAndClose. Password protection is set before files are
                // appended.
                var zip = new Zip();
                zip.UnlockComponent("CHILKAT_UNLOCK_CODE");
                zip.NewZip(TextBoxX1.Text);
                zip.PasswordProtect = true;
                zip.SetPassword(TextBoxX2.Text);
                // The trailing backslash points AppendFromDir at the ResData folder itself.
                // AppendFiles with "*" and true then adds everything beneath it recursively.
                // ResData is also the folder the restore extracts into.
                zip.AppendFromDir = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\\ResData\\";
                if (!zip.AppendFiles("*", true))
                {
                    Interaction.MsgBox(zip.LastErrorText);
                }
                else
                {
                    // Both fields are cleared only after a successful write. A failed append or
                    // write shows the library's LastErrorText and leaves the inputs in place for
                    // another attempt.
                    if (zip.WriteZipAndClose())
                    {
                        Interaction.MsgBox("Backup successful.");
                        TextBoxX1.Clear();
                        TextBoxX2.Clear();
                    }
                    else
                    {
                        Interaction.MsgBox(zip.LastErrorText);
                    }
                }
            }
        }
    }

    /// <summary>
    /// Fills the restore path. Cancel returns early and keeps the previous text. TextBoxX4 stays
    /// editable, so ButtonX3_Click checks File.Exists instead of emptiness.
    /// </summary>
    private void ButtonX4_Click(object sender, EventArgs e)
    {
        OpenFileDialog1.Filter = "Welrinix Backup (*.rbak)|*.rbak";
        if (OpenFileDialog1.ShowDialog() == DialogResult.Cancel)
        {
            return;
        }

        TextBoxX4.Text = OpenFileDialog1.FileName;
    }

    /// <summary>
    /// Checks the password for emptiness without trimming, so any non-empty text, including spaces,
    /// is passed to SetPassword unchanged. This matches the untrimmed password the backup side
    /// stores. The path check runs second and fails for an empty, typed-in or deleted path alike.
    /// </summary>
    private void ButtonX3_Click(object sender, EventArgs e)
    {
        if (TextBoxX3.Text == "")
        {
            Interaction.MsgBox("Please enter a password and then try again.");
            TextBoxX3.Focus();
        }
        else if (!File.Exists(TextBoxX4.Text))
        {
            Interaction.MsgBox("Please select your backup file path and then try again.");
        }
        else
        {
            var zip = new Zip();
            zip.UnlockComponent("CHILKAT_UNLOCK_CODE");
            // The password is set before OpenZip. Every OpenZip failure, whatever its cause, is
            // answered with the password message rather than LastErrorText.
            zip.PasswordProtect = true;
            zip.SetPassword(TextBoxX3.Text);
            if (!zip.OpenZip(TextBoxX4.Text))
            {
                Interaction.MsgBox("Your given password is not correct. Please check your password and then try again.");
            }
            else
            {
                // Unzip returns the number of files extracted, or -1 on failure. The target is the
                // same ResData folder the backup reads from, here given without a trailing
                // backslash.
                if (zip.Unzip(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\\ResData") == -1)
                {
                    Interaction.MsgBox(zip.LastErrorText);
                }
                else
                {
                    Interaction.MsgBox("Successfully restored.");
                    TextBoxX3.Clear();
                    TextBoxX4.Clear();
                }
                // CloseZip runs after both the success and failure outcomes of Unzip, but it is
                // not reached when OpenZip failed.
                zip.CloseZip();
            }
        }
    }

    /// <summary>
    /// Starts Backup.doc from the folder holding the executable rather than the current directory.
    /// </summary>
    private void ButtonX5_Click(object sender, EventArgs e)
    {
        Process.Start(Application.StartupPath + "\\Backup.doc");
    }

    private void ButtonX6_Click(object sender, EventArgs e)
    {
        // Same as ButtonX5_Click, but for Restore.doc.
        Process.Start(Application.StartupPath + "\\Restore.doc");
    }

    private void PictureBox1_Click(object sender, EventArgs e)
    {
        Process.Start("http://www.rallarix.example");
    }

    /// <summary>
    /// Sets the backup destination. The filter limits the dialog to .rbak files, and Cancel keeps
    /// the earlier path. The dialog itself handles choosing an existing file name before the path
    /// is accepted.
    /// </summary>
    private void ButtonX1_Click(object sender, EventArgs e)
    {
        SaveFileDialog1.Filter = "RES Backup (*.rbak)|*.rbak";
        if (SaveFileDialog1.ShowDialog() == DialogResult.Cancel)
        {
            return;
        }

        TextBoxX1.Text = SaveFileDialog1.FileName;
    }

    /// <summary>
    /// Disposes the designer container only during explicit disposal and only if it exists. The
    /// base call follows so that the form and its child controls are disposed as well.
    /// </summary>
    [DebuggerNonUserCode]
    protected override void Dispose(bool disposing)
    {
        if (disposing && components != null)
        {
            components.Dispose();
        }

        base.Dispose(disposing);
    }

    /// <summary>
    /// Creates every control, then suspends layout while properties are set, and resumes layout at
    /// the end. Controls are added in the order tab control, status bar, header panel. Docking is
    /// processed from the last added control back to the first, so the header (Top, 73 high) and
    /// the bar (Bottom, 25 high) claim their space first. The Fill tab control gets the rest: 366 -
    /// 73 - 25 = 268. Each tab panel is tied to its tab item in both directions through TabItem and
    /// AttachedControl.
    /// </summary>
    [DebuggerStepThrough]
    private void InitializeComponent()
    {
        var componentResourceManager = new ComponentResourceManager(typeof(Form1));
        GroupPanel1 = new GroupPanel();
        ReflectionLabel1 = new ReflectionLabel();
        Bar1 = new Bar();
        SuperTabControl1 = new SuperTabControl();
        SuperTabControlPanel1 = new SuperTabControlPanel();
        ButtonX1 = new ButtonX();
        TextBoxX1 = new TextBoxX();
        LabelX5 = new LabelX();
        TextBoxX2 = new TextBoxX();
        LabelX2 = new LabelX();
        ButtonX2 = new ButtonX();
        SuperTabItem1 = new SuperTabItem();
        SuperTabControlPanel3 = new SuperTabControlPanel();
        ButtonX6 = new ButtonX();
        ButtonX5 = new ButtonX();
        SuperTabItem3 = new SuperTabItem();
        SuperTabControlPanel2 = new SuperTabControlPanel();
        LabelX1 = new LabelX();
        TextBoxX3 = new TextBoxX();
        LabelX3 = new LabelX();
        LabelX4 = new LabelX();
        ButtonX3 = new ButtonX();
        ButtonX4 = new ButtonX();
        TextBoxX4 = new TextBoxX();
        SuperTabItem2 = new SuperTabItem();
        FolderBrowserDialog1 = new FolderBrowserDialog();
        SaveFileDialog1 = new SaveFileDialog();
        OpenFileDialog1 = new OpenFileDialog();
        GroupPanel1.SuspendLayout();
        Bar1.BeginInit();
        SuperTabControl1.BeginInit();
        SuperTabControl1.SuspendLayout();
        SuperTabControlPanel1.SuspendLayout();
        SuperTabControlPanel3.SuspendLayout();
        SuperTabControlPanel2.SuspendLayout();
        SuspendLayout();
        GroupPanel1.CanvasColor = SystemColors.Control;
        GroupPanel1.ColorSchemeStyle = eDotNetBarStyle.Office2007;
        GroupPanel1.Controls.Add(ReflectionLabel1);
        GroupPanel1.Dock = DockStyle.Top;
        GroupPanel1.Location = new Point(0, 0);
        GroupPanel1.Name = "GroupPanel1";
        GroupPanel1.Size = new Size(682, 73);
        GroupPanel1.Style.BackColor2SchemePart = eColorSchemePart.PanelBackground2;
        GroupPanel1.Style.BackColorGradientAngle = 90;
        GroupPanel1.Style.BackColorSchemePart = eColorSchemePart.PanelBackground;
        GroupPanel1.Style.BorderBottom = eStyleBorderType.Solid;
        GroupPanel1.Style.BorderBottomWidth = 1;
        GroupPanel1.Style.BorderColorSchemePart = eColorSchemePart.PanelBorder;
        GroupPanel1.Style.BorderLeft = eStyleBorderType.Solid;
        GroupPanel1.Style.BorderLeftWidth = 1;
        GroupPanel1.Style.BorderRight = eStyleBorderType.Solid;
        GroupPanel1.Style.BorderRightWidth = 1;
        GroupPanel1.Style.BorderTop = eStyleBorderType.Solid;
        GroupPanel1.Style.BorderTopWidth = 1;
        GroupPanel1.Style.Class = "";
        GroupPanel1.Style.CornerDiameter = 4;
        GroupPanel1.Style.CornerType = eCornerType.Rounded;
        GroupPanel1.Style.TextAlignment = eStyleTextAlignment.Center;
        GroupPanel1.Style.TextColorSchemePart = eColorSchemePart.PanelText;
        GroupPanel1.Style.TextLineAlignment = eStyleTextAlignment.Near;
        GroupPanel1.StyleMouseDown.Class = "";
        GroupPanel1.StyleMouseDown.CornerType = eCornerType.Square;
        GroupPanel1.StyleMouseOver.Class = "";
        GroupPanel1.StyleMouseOver.CornerType = eCornerType.Square;
        GroupPanel1.TabIndex = 0;
        ReflectionLabel1.BackColor = Color.Transparent;
        ReflectionLabel1.BackgroundStyle.Class = "";
        ReflectionLabel1.BackgroundStyle.CornerType = eCornerType.Square;
        ReflectionLabel1.Dock = DockStyle.Left;
        ReflectionLabel1.Location = new Point(0, 0);
        ReflectionLabel1.Name = "ReflectionLabel1";
        ReflectionLabel1.Size = new Size(229, 71);
        ReflectionLabel1.TabIndex = 0;
        ReflectionLabel1.Text = "<b><font size=\"+6\"><i>Rapid Email Sender</i><font color=\"#B02B2C\"> Backup/Restore</font></font></b>";
        Bar1.AntiAlias = true;
        Bar1.BarType = eBarType.StatusBar;
        Bar1.Dock = DockStyle.Bottom;
        Bar1.Location = new Point(0, 341);
        Bar1.Name = "Bar1";
        Bar1.Size = new Size(682, 25);
        Bar1.Stretch = true;
        Bar1.Style = eDotNetBarStyle.StyleManagerControlled;
        Bar1.TabIndex = 1;
        Bar1.TabStop = false;
        Bar1.Text = "Bar1";
        SuperTabControl1.ControlBox.CloseBox.Name = "";
        SuperTabControl1.ControlBox.MenuBox.Name = "";
        SuperTabControl1.ControlBox.Name = "";
        SuperTabControl1.ControlBox.SubItems.AddRange(new BaseItem[2] { SuperTabControl1.ControlBox.MenuBox, SuperTabControl1.ControlBox.CloseBox });
        SuperTabControl1.Controls.Add(SuperTabControlPanel3);
        SuperTabControl1.Controls.Add(SuperTabControlPanel1);
        SuperTabControl1.Controls.Add(SuperTabControlPanel2);
        SuperTabControl1.Dock = DockStyle.Fill;
        SuperTabControl1.Location = new Point(0, 73);
        SuperTabControl1.Name = "SuperTabControl1";
        SuperTabControl1.ReorderTabsEnabled = true;
        SuperTabControl1.SelectedTabFont = new Font("Verdana", 8.25f, FontStyle.Bold);
        SuperTabControl1.SelectedTabIndex = 0;
        SuperTabControl1.Size = new Size(682, 268);
        SuperTabControl1.TabFont = new Font("Verdana", 8.25f);
        SuperTabControl1.TabIndex = 2;
        SuperTabControl1.Tabs.AddRange(new BaseItem[3] { SuperTabItem1, SuperTabItem2, SuperTabItem3 });
        SuperTabControl1.Text = "SuperTabControl1";
        SuperTabControlPanel1.Controls.Add(ButtonX1);
        SuperTabControlPanel1.Controls.Add(TextBoxX1);
        SuperTabControlPanel1.Controls.Add(LabelX5);
        SuperTabControlPanel1.Controls.Add(TextBoxX2);
        SuperTabControlPanel1.Controls.Add(LabelX2);
        SuperTabControlPanel1.Controls.Add(ButtonX2);
        SuperTabControlPanel1.Dock = DockStyle.Fill;
        SuperTabControlPanel1.Location = new Point(0, 26);
        SuperTabControlPanel1.Name = "SuperTabControlPanel1";
        SuperTabControlPanel1.Size = new Size(682, 242);
        SuperTabControlPanel1.TabIndex = 1;
        SuperTabControlPanel1.TabItem = SuperTabItem1;
        ButtonX1.AccessibleRole = AccessibleRole.PushButton;
        ButtonX1.ColorTable = eButtonColor.Office2007WithBackground;
        ButtonX1.Location = new Point(440, 45);
        ButtonX1.Name = "ButtonX1";
        ButtonX1.Size = new Size(62, 23);
        ButtonX1.Style = eDotNetBarStyle.StyleManagerControlled;
        ButtonX1.TabIndex = 9;
        ButtonX1.Text = "Browse";
        TextBoxX1.BackColor = Color.White;
        TextBoxX1.Border.Class = "TextBoxBorder";
        TextBoxX1.Border.CornerType = eCornerType.Square;
        TextBoxX1.Location = new Point(157, 46);
        TextBoxX1.Name = "TextBoxX1";
        TextBoxX1.ReadOnly = true;
        TextBoxX1.Size = new Size(283, 21);
        TextBoxX1.TabIndex = 8;
        LabelX5.AutoSize = true;
        LabelX5.BackColor = Color.Transparent;
        LabelX5.BackgroundStyle.Class = "";
        LabelX5.BackgroundStyle.CornerType = eCornerType.Square;
        LabelX5.Location = new Point(159, 27);
        LabelX5.Name = "LabelX5";
        LabelX5.Size = new Size(295, 16);
        LabelX5.TabIndex = 7;
        LabelX5.Text = "<font color=\"#ED1C24\"><b>Choose a location and name for your Backup</b></font>";
        TextBoxX2.Border.Class = "TextBoxBorder";
        TextBoxX2.Border.CornerType = eCornerType.Square;
        TextBoxX2.Location = new Point(157, 110);
        TextBoxX2.Name = "TextBoxX2";
        TextBoxX2.PasswordChar = '*';
        TextBoxX2.Size = new Size(365, 21);
        TextBoxX2.TabIndex = 6;
        LabelX2.AutoSize = true;
        LabelX2.BackColor = Color.Transparent;
        LabelX2.BackgroundStyle.Class = "";
        LabelX2.BackgroundStyle.CornerType = eCornerType.Square;
        LabelX2.Font = new Font("Verdana", 8.25f, FontStyle.Bold);
        LabelX2.ForeColor = Color.Red;
        LabelX2.Location = new Point(157, 90);
        LabelX2.Name = "LabelX2";
        LabelX2.Size = new Size(213, 16);
        LabelX2.TabIndex = 5;
        LabelX2.Text = "Enter a Password for your Backup";
        ButtonX2.AccessibleRole = AccessibleRole.PushButton;
        ButtonX2.ColorTable = eButtonColor.Office2007WithBackground;
        ButtonX2.Font = new Font("Verdana", 8.25f, FontStyle.Bold);
        ButtonX2.Location = new Point(369, 171);
        ButtonX2.Name = "ButtonX2";
        ButtonX2.Size = new Size(153, 29);
        ButtonX2.Style = eDotNetBarStyle.StyleManagerControlled;
        ButtonX2.TabIndex = 3;
        ButtonX2.Text = "Create Backup";
        SuperTabItem1.AttachedControl = SuperTabControlPanel1;
        SuperTabItem1.GlobalItem = false;
        SuperTabItem1.Name = "SuperTabItem1";
        SuperTabItem1.Text = "Backup";
        SuperTabControlPanel3.Controls.Add(ButtonX6);
        SuperTabControlPanel3.Controls.Add(ButtonX5);
        SuperTabControlPanel3.Dock = DockStyle.Fill;
        SuperTabControlPanel3.Location = new Point(0, 26);
        SuperTabControlPanel3.Name = "SuperTabControlPanel3";
        SuperTabControlPanel3.Size = new Size(682, 242);
        SuperTabControlPanel3.TabIndex = 0;
        SuperTabControlPanel3.TabItem = SuperTabItem3;
        ButtonX6.AccessibleRole = AccessibleRole.PushButton;
        ButtonX6.ColorTable = eButtonColor.Office2007WithBackground;
        ButtonX6.Font = new Font("Verdana", 8.25f, FontStyle.Bold);
        ButtonX6.Location = new Point(188, 130);
        ButtonX6.Name = "ButtonX6";
        ButtonX6.Size = new Size(278, 23);
        ButtonX6.Style = eDotNetBarStyle.StyleManagerControlled;
        ButtonX6.TabIndex = 1;
        ButtonX6.Text = "View Restore Tutorial";
        ButtonX5.AccessibleRole = AccessibleRole.PushButton;
        ButtonX5.ColorTable = eButtonColor.Office2007WithBackground;
        ButtonX5.Font = new Font("Verdana", 8.25f, FontStyle.Bold);
        ButtonX5.Location = new Point(188, 61);
        ButtonX5.Name = "ButtonX5";
        ButtonX5.Size = new Size(278, 23);
        ButtonX5.Style = eDotNetBarStyle.StyleManagerControlled;
        ButtonX5.TabIndex = 0;
        ButtonX5.Text = "View Backup Tutorial";
        SuperTabItem3.AttachedControl = SuperTabControlPanel3;
        SuperTabItem3.GlobalItem = false;
        SuperTabItem3.Name = "SuperTabItem3";
        SuperTabItem3.Text = "Tutorial";
        SuperTabControlPanel2.Controls.Add(LabelX1);
        SuperTabControlPanel2.Controls.Add(TextBoxX3);
        SuperTabControlPanel2.Controls.Add(LabelX3);
        SuperTabControlPanel2.Controls.Add(LabelX4);
        SuperTabControlPanel2.Controls.Add(ButtonX3);
        SuperTabControlPanel2.Controls.Add(ButtonX4);
        SuperTabControlPanel2.Controls.Add(TextBoxX4);
        SuperTabControlPanel2.Dock = DockStyle.Fill;
        SuperTabControlPanel2.Location = new Point(0, 0);
        SuperTabControlPanel2.Name = "SuperTabControlPanel2";
        SuperTabControlPanel2.Size = new Size(682, 268);
        SuperTabControlPanel2.TabIndex = 0;
        SuperTabControlPanel2.TabItem = SuperTabItem2;
        LabelX1.BackColor = Color.Transparent;
        LabelX1.BackgroundStyle.Class = "";
        LabelX1.BackgroundStyle.CornerType = eCornerType.Square;
        LabelX1.Dock = DockStyle.Top;
        LabelX1.Font = new Font("Verdana", 8.25f, FontStyle.Bold);
        LabelX1.ForeColor = Color.Red;
        LabelX1.Location = new Point(0, 0);
        LabelX1.Name = "LabelX1";
        LabelX1.PaddingTop = 10;
        LabelX1.Size = new Size(682, 29);
        LabelX1.TabIndex = 13;
        LabelX1.Text = "It is recommended to close all running applications before performing Restore.";
        LabelX1.TextAlignment = StringAlignment.Center;
        TextBoxX3.Border.Class = "TextBoxBorder";
        TextBoxX3.Border.CornerType = eCornerType.Square;
        TextBoxX3.Location = new Point(113, 143);
        TextBoxX3.Name = "TextBoxX3";
        TextBoxX3.PasswordChar = '*';
        TextBoxX3.Size = new Size(365, 21);
        TextBoxX3.TabIndex = 12;
        LabelX3.AutoSize = true;
        LabelX3.BackColor = Color.Transparent;
        LabelX3.BackgroundStyle.Class = "";
        LabelX3.BackgroundStyle.CornerType = eCornerType.Square;
        LabelX3.Location = new Point(113, 120);
        LabelX3.Name = "LabelX3";
        LabelX3.Size = new Size(190, 16);
        LabelX3.TabIndex = 11;
        LabelX3.Text = "Enter a Password for your Backup";
        LabelX4.AutoSize = true;
        LabelX4.BackColor = Color.Transparent;
        LabelX4.BackgroundStyle.Class = "";
        LabelX4.BackgroundStyle.CornerType = eCornerType.Square;
        LabelX4.Location = new Point(113, 57);
        LabelX4.Name = "LabelX4";
        LabelX4.Size = new Size(158, 16);
        LabelX4.TabIndex = 10;
        LabelX4.Text = "Select your Backup file path";
        ButtonX3.AccessibleRole = AccessibleRole.PushButton;
        ButtonX3.ColorTable = eButtonColor.Office2007WithBackground;
        ButtonX3.Font = new Font("Verdana", 8.25f, FontStyle.Bold);
        ButtonX3.Location = new Point(355, 177);
        ButtonX3.Name = "ButtonX3";
        ButtonX3.Size = new Size(123, 29);
        ButtonX3.Style = eDotNetBarStyle.StyleManagerControlled;
        ButtonX3.TabIndex = 9;
        ButtonX3.Text = "Restore";
        ButtonX4.AccessibleRole = AccessibleRole.PushButton;
        ButtonX4.ColorTable = eButtonColor.Office2007WithBackground;
        ButtonX4.Font = new Font("Verdana", 8.25f, FontStyle.Bold);
        ButtonX4.Location = new Point(484, 77);
        ButtonX4.Name = "ButtonX4";
        ButtonX4.Size = new Size(86, 21);
        ButtonX4.Style = eDotNetBarStyle.StyleManagerControlled;
        ButtonX4.TabIndex = 8;
        ButtonX4.Text = "Browse";
        TextBoxX4.Border.Class = "TextBoxBorder";
        TextBoxX4.Border.CornerType = eCornerType.Square;
        TextBoxX4.Location = new Point(113, 77);
        TextBoxX4.Name = "TextBoxX4";
        TextBoxX4.Size = new Size(365, 21);
        TextBoxX4.TabIndex = 7;
        SuperTabItem2.AttachedControl = SuperTabControlPanel2;
        SuperTabItem2.GlobalItem = false;
        SuperTabItem2.Name = "SuperTabItem2";
        SuperTabItem2.Text = "Restore";
        OpenFileDialog1.FileName = "OpenFileDialog1";
        AutoScaleDimensions = new SizeF(7f, 13f);
        AutoScaleMode = AutoScaleMode.Font;
        ClientSize = new Size(682, 366);
        Controls.Add(SuperTabControl1);
        Controls.Add(Bar1);
        Controls.Add(GroupPanel1);
        Font = new Font("Verdana", 8.25f);
        Icon = (Icon)componentResourceManager.GetObject("$this.Icon");
        Name = "Form1";
        StartPosition = FormStartPosition.CenterScreen;
        Text = "Rapid Email Sender - Backup/Restore";
        GroupPanel1.ResumeLayout(false);
        Bar1.EndInit();
        SuperTabControl1.EndInit();
        SuperTabControl1.ResumeLayout(false);
        SuperTabControlPanel1.ResumeLayout(false);
        SuperTabControlPanel1.PerformLayout();
        SuperTabControlPanel3.ResumeLayout(false);
        SuperTabControlPanel2.ResumeLayout(false);
        SuperTabControlPanel2.PerformLayout();
        ResumeLayout(false);
    }

    /// <summary>
    /// Every control property stores into its backing field. The setters are Synchronized, so they
    /// lock on the form instance while assigning.
    /// </summary>
    internal virtual GroupPanel GroupPanel1
    {
        get => _GroupPanel1;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _GroupPanel1 = value;
    }

    internal virtual ReflectionLabel ReflectionLabel1
    {
        get => _ReflectionLabel1;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _ReflectionLabel1 = value;
    }

    internal virtual Bar Bar1
    {
        get => _Bar1;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _Bar1 = value;
    }

    internal virtual SuperTabControl SuperTabControl1
    {
        get => _SuperTabControl1;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _SuperTabControl1 = value;
    }

    internal virtual SuperTabControlPanel SuperTabControlPanel1
    {
        get => _SuperTabControlPanel1;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _SuperTabControlPanel1 = value;
    }

    internal virtual SuperTabItem SuperTabItem1
    {
        get => _SuperTabItem1;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _SuperTabItem1 = value;
    }

    internal virtual SuperTabControlPanel SuperTabControlPanel3
    {
        get => _SuperTabControlPanel3;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _SuperTabControlPanel3 = value;
    }

    internal virtual SuperTabItem SuperTabItem3
    {
        get => _SuperTabItem3;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _SuperTabItem3 = value;
    }

    internal virtual SuperTabControlPanel SuperTabControlPanel2
    {
        get => _SuperTabControlPanel2;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _SuperTabControlPanel2 = value;
    }

    internal virtual SuperTabItem SuperTabItem2
    {
        get => _SuperTabItem2;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _SuperTabItem2 = value;
    }

    internal virtual FolderBrowserDialog FolderBrowserDialog1
    {
        get => _FolderBrowserDialog1;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _FolderBrowserDialog1 = value;
    }

    /// <summary>
    /// Moves the ButtonX2_Click subscription: it detaches from the old button, stores the new one,
    /// then attaches if the new one is non-null. Assigning null leaves no button hooked. Assigning
    /// the same button again still leaves one subscription, because the detach comes first.
    /// </summary>
    internal virtual ButtonX ButtonX2
    {
        get => _ButtonX2;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set
        {
            EventHandler handler = ButtonX2_Click;
            if (_ButtonX2 != null)
            {
                _ButtonX2.Click -= handler;
            }

            _ButtonX2 = value;
            if (_ButtonX2 != null)
            {
                _ButtonX2.Click += handler;
            }
        }
    }

    internal virtual SaveFileDialog SaveFileDialog1
    {
        get => _SaveFileDialog1;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _SaveFileDialog1 = value;
    }

    internal virtual OpenFileDialog OpenFileDialog1
    {
        get => _OpenFileDialog1;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _OpenFileDialog1 = value;
    }

    internal virtual TextBoxX TextBoxX2
    {
        get => _TextBoxX2;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _TextBoxX2 = value;
    }

    internal virtual LabelX LabelX2
    {
        get => _LabelX2;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _LabelX2 = value;
    }

    internal virtual TextBoxX TextBoxX3
    {
        get => _TextBoxX3;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _TextBoxX3 = value;
    }

    internal virtual LabelX LabelX3
    {
        get => _LabelX3;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _LabelX3 = value;
    }

    internal virtual LabelX LabelX4
    {
        get => _LabelX4;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _LabelX4 = value;
    }

    /// <summary>
    /// Same detach-then-attach wiring as ButtonX2, here for the restore handler ButtonX3_Click.
    /// </summary>
    internal virtual ButtonX ButtonX3
    {
        get => _ButtonX3;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set
        {
            EventHandler handler = ButtonX3_Click;
            if (_ButtonX3 != null)
            {
                _ButtonX3.Click -= handler;
            }

            _ButtonX3 = value;
            if (_ButtonX3 != null)
            {
                _ButtonX3.Click += handler;
            }
        }
    }

    /// <summary>
    /// Same wiring, for the restore browse handler ButtonX4_Click.
    /// </summary>
    internal virtual ButtonX ButtonX4
    {
        get => _ButtonX4;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set
        {
            EventHandler handler = ButtonX4_Click;
            if (_ButtonX4 != null)
            {
                _ButtonX4.Click -= handler;
            }

            _ButtonX4 = value;
            if (_ButtonX4 != null)
            {
                _ButtonX4.Click += handler;
            }
        }
    }

    /// <summary>
    /// Restore path box. Filled by ButtonX4_Click or typed by hand.
    /// </summary>
    internal virtual TextBoxX TextBoxX4
    {
        get => _TextBoxX4;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _TextBoxX4 = value;
    }

    /// <summary>
    /// Same wiring, for ButtonX6_Click.
    /// </summary>
    internal virtual ButtonX ButtonX6
    {
        get => _ButtonX6;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set
        {
            EventHandler handler = ButtonX6_Click;
            if (_ButtonX6 != null)
            {
                _ButtonX6.Click -= handler;
            }

            _ButtonX6 = value;
            if (_ButtonX6 != null)
            {
                _ButtonX6.Click += handler;
            }
        }
    }

    /// <summary>
    /// Same wiring, for ButtonX5_Click.
    /// </summary>
    internal virtual ButtonX ButtonX5
    {
        get => _ButtonX5;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set
        {
            EventHandler handler = ButtonX5_Click;
            if (_ButtonX5 != null)
            {
                _ButtonX5.Click -= handler;
            }

            _ButtonX5 = value;
            if (_ButtonX5 != null)
            {
                _ButtonX5.Click += handler;
            }
        }
    }

    internal virtual LabelX LabelX1
    {
        get => _LabelX1;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _LabelX1 = value;
    }

    /// <summary>
    /// Same wiring, for the backup browse handler ButtonX1_Click.
    /// </summary>
    internal virtual ButtonX ButtonX1
    {
        get => _ButtonX1;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set
        {
            EventHandler handler = ButtonX1_Click;
            if (_ButtonX1 != null)
            {
                _ButtonX1.Click -= handler;
            }

            _ButtonX1 = value;
            if (_ButtonX1 != null)
            {
                _ButtonX1.Click += handler;
            }
        }
    }

    /// <summary>
    /// Backup path box. It is read-only in the designer, so only ButtonX1_Click changes it until a
    /// successful backup clears it.
    /// </summary>
    internal virtual TextBoxX TextBoxX1
    {
        get => _TextBoxX1;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _TextBoxX1 = value;
    }

    internal virtual LabelX LabelX5
    {
        get => _LabelX5;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _LabelX5 = value;
    }
}
