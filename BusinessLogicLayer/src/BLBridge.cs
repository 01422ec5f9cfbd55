/*
 * Declares a public class in this layer that has no members.
 */
using DataAccessLayer;
using UniversalLayer;

namespace BusinessLogicLayer
{
    public class BLBridge
    {
    }
}
