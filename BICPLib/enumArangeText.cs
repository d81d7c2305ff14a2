/*
 * Three alignment choices, left, center and right, numbered 0 to 2.
 */
namespace BICPLib
{
    public enum enumArangeText
    {
        cpatLeft,
        cpatCenter,
        cpatRight
    }
}
