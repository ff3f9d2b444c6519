/*
 * Tests the event provider that the SonicClickUltra interop names for the __SonicClickUltra
 * events, driving its add_ and remove_ methods by reflection. Handlers are counted through the
 * clicks field as User clicks the control. The tests check that answers come back through ref
 * arguments, that each add needs its own remove, that removing the last handler drops the
 * connection point and a later add gets a new one, and that Dispose cuts off every handler still
 * added.
 */
using System;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using SonicClickUltraButton;
using Xunit;

public class UltraEventProviderTests : IDisposable
{
    private readonly SonicClickUltra control = new SonicClickUltra { Size = new System.Drawing.Size(100, 40) };
    private readonly object provider;
    private int clicks;

    public UltraEventProviderTests()
    {
        // As the COM runtime does: the event interface names the provider for the control.
        Type type = typeof(__SonicClickUltra_Event).GetCustomAttribute<ComEventInterfaceAttribute>().EventProvider;
        // The provider's constructor takes the control and may not be public, hence the NonPublic
        // flag.
        provider = Activator.CreateInstance(type, BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic, null, new object[] { control }, null);
    }

    public void Dispose()
    {
        control.Dispose();
    }

    private void Call(string method, Delegate handler)
    {
        // Each add_ or remove_ method is looked up by name and called with the delegate as its
        // only argument.
        provider.GetType().GetMethod(method).Invoke(provider, new object[] { handler });
    }

    private void Counted()
    {
        clicks++;
    }

    [Fact]
    public void HandlersGetTheirOwnEventsAndAnswerThroughTheRefArguments()
    {
        short seen = 0;
        Call("add_Click", new __SonicClickUltra_ClickEventHandler(Counted));
        Call("add_KeyPress", new __SonicClickUltra_KeyPressEventHandler((ref short keyAscii) => { seen = keyAscii; keyAscii = (short)'Z'; }));

        User.Clicks(control);
        KeyPressEventArgs key = new KeyPressEventArgs('q');
        User.Does(control, "OnKeyPress", key);

        Assert.Equal(1, clicks);
        Assert.Equal((short)'q', seen);
        // Setting keyAscii in the handler changes the KeyChar of the args that the control raised.
        Assert.Equal('Z', key.KeyChar);
    }

    [Fact]
    public void TheSameHandlerAddedTwiceNeedsTwoRemoves()
    {
        __SonicClickUltra_ClickEventHandler handler = Counted;
        Call("add_Click", handler);
        Call("add_Click", handler);
        User.Clicks(control);
        Assert.Equal(2, clicks);

        // One remove takes away only one of the two adds, so the next click still counts once.
        Call("remove_Click", handler);
        User.Clicks(control);
        Assert.Equal(3, clicks);

        Call("remove_Click", new __SonicClickUltra_ClickEventHandler(Counted)); // equal delegate, new instance
        User.Clicks(control);
        // The new but equal delegate removed the second add, so the count stays at 3.
        Assert.Equal(3, clicks);
    }

    [Fact]
    public void RemovingAHandlerNeverAddedChangesNothing()
    {
        Call("remove_Click", new __SonicClickUltra_ClickEventHandler(Counted)); // nothing added yet
        Call("add_Click", new __SonicClickUltra_ClickEventHandler(Counted));
        // A different handler and an event with no handlers are both removed without effect, so
        // the one added handler still counts a single click.
        Call("remove_Click", new __SonicClickUltra_ClickEventHandler(() => clicks += 100));
        Call("remove_MouseIn", new __SonicClickUltra_MouseInEventHandler(Counted));
        User.Clicks(control);
        Assert.Equal(1, clicks);
    }

    [Fact]
    public void RemovingTheLastHandlerReleasesTheConnectionPointAndTheNextAddLooksItUpAgain()
    {
        // The private m_ConnectionPoint field shows whether the provider still holds a connection
        // point.
        FieldInfo field = provider.GetType().GetField("m_ConnectionPoint", BindingFlags.Instance | BindingFlags.NonPublic);
        __SonicClickUltra_ClickEventHandler handler = Counted;
        Call("add_Click", handler);
        object first = field.GetValue(provider);
        Call("remove_Click", handler);

        Assert.Null(field.GetValue(provider));
        // A further remove with no handlers left does nothing.
        Call("remove_Click", handler); // once more, with no list left
        Call("add_Click", handler);
        // The next add looks up a connection point again and gets a new object, and it still
        // delivers clicks.
        Assert.NotSame(first, field.GetValue(provider));
        User.Clicks(control);
        Assert.Equal(1, clicks);
    }

    [Fact]
    public void DisposeUnadvisesWhatIsLeft()
    {
        Call("add_Click", new __SonicClickUltra_ClickEventHandler(Counted));
        Call("add_MouseWheel", new __SonicClickUltra_MouseWheelEventHandler((ref bool up, ref short b, ref short s, ref int x, ref int y) => clicks += 10));
        ((IDisposable)provider).Dispose();

        User.Clicks(control);
        User.Does(control, "OnMouseWheel", new MouseEventArgs(MouseButtons.None, 0, 5, 5, 120));
        // After Dispose neither the click nor the wheel handler runs, so the count stays at zero.
        Assert.Equal(0, clicks);
    }
}
