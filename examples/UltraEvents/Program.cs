/*
 * The second control's events in a small window, printed as they arrive. The program does the COM
 * runtime's part and no more: it creates the provider that __SonicClickUltra_Event names for the
 * control, and adds and removes handlers through the provider's add_ and remove_ methods.
 */
using System;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using SonicClickUltraButton;

internal static class Program
{
    [STAThread]
    private static void Main()
    {
        SonicClickUltra button = new SonicClickUltra { Dock = DockStyle.Fill };
        Form form = new Form { Name = "UltraEvents", Text = "UltraEvents", ClientSize = new System.Drawing.Size(240, 120) };
        form.Controls.Add(button);

        Type provider = typeof(__SonicClickUltra_Event).GetCustomAttribute<ComEventInterfaceAttribute>().EventProvider;
        IDisposable events = (IDisposable)Activator.CreateInstance(provider, BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic, null, new object[] { button }, null);
        Delegate[] handlers =
        {
            new __SonicClickUltra_ClickEventHandler(() => Console.WriteLine("Click")),
            new __SonicClickUltra_MouseWheelEventHandler((ref bool wheelUp, ref short buttons, ref short shift, ref int x, ref int y) =>
                Console.WriteLine("MouseWheel wheelUp=" + wheelUp + " at " + x + "," + y)),
            new __SonicClickUltra_BeforeDrawEventHandler((ref int hdc, ref int x, ref int y, ref int w, ref int h, ref ButtonStatesSC state) =>
                Console.WriteLine("BeforeDraw " + w + "x" + h + " " + state)),
        };
        foreach (Delegate handler in handlers) Call(provider, events, "add_", handler);
        form.FormClosed += (sender, e) =>
        {
            foreach (Delegate handler in handlers) Call(provider, events, "remove_", handler);
            events.Dispose();
        };

        _SonicClickUltra ultra = button;
        Console.WriteLine("ThemeName(3): " + ultra.ThemeName(3));
        Console.WriteLine("SaveButtonTheme: " + ultra.SaveButtonTheme().Replace("\r\n", "; "));
        Application.Run(form);
    }

    /// <summary>Calls the provider's add_ or remove_ method for the event the handler's type names.</summary>
    private static void Call(Type provider, object events, string prefix, Delegate handler)
    {
        string name = handler.GetType().Name.Replace("__SonicClickUltra_", "").Replace("EventHandler", "");
        provider.GetMethod(prefix + name).Invoke(events, new object[] { handler });
    }
}
