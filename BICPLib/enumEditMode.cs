/*
 * Three edit-mode values, implicitly numbered 0, 1 and 2 in order.
 */
namespace BICPLib
{
    public enum enumEditMode
    {
        cpemIns,
        cpemOvr,
        cpemChangeInsOvr
    }
}
