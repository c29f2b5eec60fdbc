/*
 * Picks one of two layout sides, left with value 1 or right with value 2.
 */
namespace grdes6Lib
{
    using System;
    using System.Runtime.InteropServices;
    using System.Security.Permissions;

    [Guid("23BA3BD3-E80D-46F5-9AFD-69686483F95D")]
    public enum GRDesignerWindowLayout
    {
        grdwlLayoutAtLeft = 1,
        grdwlLayoutAtRight = 2
    }
}
