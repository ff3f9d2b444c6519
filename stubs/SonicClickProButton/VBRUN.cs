/*
 * Stand-in for the Visual Basic run-time's data object type (outside code that this machine
 * lacks). Nothing in these projects calls a member of it; the control's drag data implements it
 * over a Windows Forms data object.
 */
namespace VBRUN
{
    public interface DataObject
    {
    }
}
