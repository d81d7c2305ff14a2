/*
 * Three values numbered 0, 1, 2; no Flags attribute is declared.
 */
namespace BICPLib
{
    public enum enumFlags
    {
        cpfEdit,
        cpfFill,
        cpfTiff
    }
}
