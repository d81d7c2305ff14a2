/*
 * Three file-type values, implicitly numbered 0, 1 and 2 in order.
 */
namespace BICPLib
{
    public enum enumFileType
    {
        cpftFileNormal,
        cpftFileGamma,
        cpftFileEldedor
    }
}
