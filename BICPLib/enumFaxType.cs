/*
 * Four fax-type values, implicitly numbered 0 through 3 in declaration order.
 */
namespace BICPLib
{
    public enum enumFaxType
    {
        cpftFaxStandard,
        cpftFaxFine,
        cpftFax200x100,
        cpftFax200x200
    }
}
