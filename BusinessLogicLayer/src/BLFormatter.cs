/*
 * Declares a public class in this layer that has no members.
 */
using DataAccessLayer;
using UniversalLayer;
using VB = Microsoft.VisualBasic;

namespace BusinessLogicLayer
{
    public class BLFormatter
    {
    }
}
