/*
 * Thirteen note kinds, implicitly numbered 0 through 12 in declaration order.
 */
namespace BICPLib
{
    public enum enumNoteType
    {
        /// <summary>
        /// Being 0, this is also the default of an unset field.
        /// </summary>
        cpntUser,
        cpntFromName,
        cpntFromComp,
        cpntFromPhone,
        cpntFromFax,
        cpntToName,
        cpntToComp,
        cpntToPhone,
        cpntToFax,
        cpntDate,
        cpntSubj,
        cpntComm,
        cpntFinish
    }
}
