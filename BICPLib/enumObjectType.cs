/*
 * Explicit values 1 to 8; default(enumObjectType), 0, names no member.
 */
namespace BICPLib
{
    public enum enumObjectType
    {
        cpotWout = 1,
        cpotNote = 2,
        cpotStamp = 3,
        cpotHilite = 4,
        cpotLine = 5,
        cpotRect = 6,
        cpotCircle = 7,
        cpotSNote = 8
    }
}
