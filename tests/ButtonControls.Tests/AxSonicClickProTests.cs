/*
 * Tests that hosting, properties, themes, settings, pictures and events of the AxSonicClickPro
 * wrapper reach the control it hosts and come back. Each test hosts its buttons on one form
 * through Host, which runs the init calls and shows the form before returning. Properties are
 * checked against their z_ twins, themes and settings are carried from one button to another as
 * strings and files, and events are driven through User, which calls the hosted control's On...
 * handlers.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Windows.Forms;
using AxSonicClickProButton;
using SonicClickProButton;
using Xunit;

public class AxSonicClickProTests : IDisposable
{
    /// <summary>
    /// xUnit builds a new instance for each test and disposes it afterward, so each test's buttons
    /// go away with its own form.
    /// </summary>
    private readonly Form form = new Form();

    public void Dispose()
    {
        form.Dispose();
    }

    /// <summary>Hosts a button on the shown form as the designer's code does.</summary>
    private AxSonicClickPro Host(string name)
    {
        AxSonicClickPro button = new AxSonicClickPro { Name = name, Size = new Size(120, 40) };
        ((ISupportInitialize)button).BeginInit();
        // The add sits between BeginInit and EndInit, as in designer code, so the wrapper sees the
        // whole setup as one initialization.
        form.Controls.Add(button);
        ((ISupportInitialize)button).EndInit();
        form.Show();
        // Showing the form and pumping messages lets the hosted control come up before the test
        // reads or sets anything on the button.
        Application.DoEvents();
        return button;
    }

    [Fact]
    public void PropertiesReachTheControlAndComeBackThroughTheirTwins()
    {
        AxSonicClickPro button = Host("b");
        // The caption starts out as the Name given to Host.
        Assert.Equal("b", button.Caption);
        button.Caption = "Go";
        button.ButtonTheme = (ButtonThemesSC)47;
        button.CaptionColor = Color.FromArgb(10, 20, 30);
        button.CaptionFont = new Font("DejaVu Sans", 12f, FontStyle.Bold | FontStyle.Italic);
        // Each z_ twin reads back the value that its plain property set.
        Assert.Equal("Go", button.z_Caption);
        Assert.Equal(47, (int)button.z_ButtonTheme);
        Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb(), button.z_CaptionColor.ToArgb());
        Font font = button.CaptionFont;
        Assert.Equal(12f, font.SizeInPoints);
        Assert.True(font.Bold && font.Italic && !font.Underline);
        Assert.Equal("DejaVu Sans", font.Name);
    }

    [Fact]
    public void APropertyBeforeTheControlExistsThrows()
    {
        // Never added to a form, so no control stands behind it; a property read and a method call
        // both throw.
        AxSonicClickPro button = new AxSonicClickPro();
        Assert.Throws<AxSonicClickProButton.AxHost.InvalidActiveXStateException>(() => button.Caption);
        Assert.Throws<AxSonicClickProButton.AxHost.InvalidActiveXStateException>(() => button.ThemeName());
    }

    [Fact]
    public void ThemeNameNamesTheCurrentThemeAndNothingOutOfRange()
    {
        AxSonicClickPro button = Host("b");
        button.ButtonTheme = (ButtonThemesSC)46;
        Assert.Equal(button.ThemeName(46), button.ThemeName());
        Assert.NotEqual(button.ThemeName(45), button.ThemeName());
        button.ButtonTheme = (ButtonThemesSC)47;
        // Theme 47 has no name, and neither has -2, so ThemeName answers with an empty string for
        // both.
        Assert.Equal("", button.ThemeName());
        Assert.Equal("", button.ThemeName(-2));
    }

    [Fact]
    public void ThemesAndSettingsCarryOneButtonsValuesToAnother()
    {
        // Three hosted buttons: a source, one that takes a theme string, and one that reads from a
        // file.
        AxSonicClickPro from = Host("from"), to = Host("to"), viaFile = Host("viaFile");
        from.ButtonTheme = (ButtonThemesSC)7;
        from.BorderColor1 = Color.Red;
        from.Caption = "carried";
        from.IconSize = 44;

        to.ThemeString = from.SaveButtonTheme();
        to.LoadButtonTheme();
        Assert.Equal(7, (int)to.ButtonTheme);
        Assert.Equal(Color.Red.ToArgb(), to.BorderColor1.ToArgb());
        // Theme 7 and the border colour carry across, but the caption stays as the Host name.
        Assert.Equal("to", to.Caption); // a theme is appearance only

        string file = Path.GetTempFileName();
        try
        {
            from.SaveButtonTheme(file);
            viaFile.LoadButtonTheme(file, "");
            Assert.Equal(7, (int)viaFile.ButtonTheme);

            // The same temp file is overwritten with settings, which, unlike a theme, carry the
            // caption and the icon size.
            from.SaveButtonSettings(file);
            viaFile.LoadButtonSettings(file, null);
            Assert.Equal("carried", viaFile.Caption);
            Assert.Equal(44, viaFile.IconSize);

            // With SettingsFile set on both buttons, the calls without a path use that file.
            to.SettingsFile = file;
            from.Caption = "second";
            from.SettingsFile = file;
            from.SaveButtonSettings();
            to.LoadButtonSettings();
            Assert.Equal("second", to.Caption);
        }
        finally
        {
            File.Delete(file);
        }
    }

    [Fact]
    public void APictureLoadsFromAFileAndComesBackAsPng()
    {
        AxSonicClickPro button = Host("b");
        string file = Path.GetTempFileName();
        try
        {
            // A 3 by 2 bitmap with one blue pixel at (1, 1) gives a size and a colour to check
            // after the round trip.
            using (Bitmap picture = new Bitmap(3, 2))
            {
                picture.SetPixel(1, 1, Color.Blue);
                picture.Save(file, System.Drawing.Imaging.ImageFormat.Png);
            }
            Assert.True(button.LoadImageFromFile(0, file));
            Array bytes = null;
            // The bytes come back as PNG data that a Bitmap can read from a stream.
            button.SaveImageToByteArray(0, ref bytes);
            using (Bitmap back = new Bitmap(new MemoryStream((byte[])bytes)))
            {
                Assert.Equal(new Size(3, 2), back.Size);
                Assert.Equal(Color.Blue.ToArgb(), back.GetPixel(1, 1).ToArgb());
            }
            // A missing file and a call with no file both return false.
            Assert.False(button.LoadImageFromFile(0, file + ".missing"));
            Assert.False(button.LoadImageFromFile(0)); // no file named
        }
        finally
        {
            File.Delete(file);
        }
    }

    [Fact]
    public void ClicksWheelsAndKeysArriveAsEventsAndHandlersAnswerBack()
    {
        AxSonicClickPro button = Host("b");
        // Events are driven on the hosted control from GetOcx, not on the wrapper.
        Control control = (Control)button.GetOcx();
        int clicks = 0;
        bool? wheelUp = null;
        button.ClickEvent += (sender, e) => clicks++;
        button.MouseWheelEvent += (sender, e) => wheelUp = e.wheelUp;
        button.KeyPressEvent += (sender, e) => e.keyAscii = (short)'B';

        User.Clicks(control);
        // A right-button click raises no ClickEvent, so only the left click is counted.
        User.Clicks(control, MouseButtons.Right);
        Assert.Equal(1, clicks);
        // A wheel delta of 120 reports wheelUp as true; -120 reports false.
        User.Does(control, "OnMouseWheel", new MouseEventArgs(MouseButtons.None, 0, 5, 5, 120));
        Assert.True(wheelUp);
        User.Does(control, "OnMouseWheel", new MouseEventArgs(MouseButtons.None, 0, 5, 5, -120));
        Assert.False(wheelUp);
        // The handler sets keyAscii to 'B', and that value comes back into the KeyChar of these
        // same args.
        KeyPressEventArgs key = new KeyPressEventArgs('a');
        User.Does(control, "OnKeyPress", key);
        Assert.Equal('B', key.KeyChar);
    }
}
