using System;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

// One window system, one thread: the forms of these tests must not be shown in parallel.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

/// <summary>Does to a control what the window system does for a user: calls its On... handlers.</summary>
internal static class User
{
    public static void Does(Control control, string handler, EventArgs e)
    {
        control.GetType().GetMethod(handler, BindingFlags.Instance | BindingFlags.NonPublic).Invoke(control, new object[] { e });
        Application.DoEvents();
    }

    public static void Clicks(Control control, MouseButtons button = MouseButtons.Left)
    {
        Does(control, "OnMouseDown", new MouseEventArgs(button, 1, 5, 5, 0));
        Does(control, "OnMouseUp", new MouseEventArgs(button, 1, 5, 5, 0));
    }
}
