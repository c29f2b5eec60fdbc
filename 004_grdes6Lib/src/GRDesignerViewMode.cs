/*
 * Names five view modes as single bits from 1 to 0x10; GRDesignerViewStyle values are built by
 * adding them.
 */
namespace grdes6Lib
{
    using System;
    using System.Runtime.InteropServices;
    using System.Security.Permissions;

    [Guid("2D91CC13-5195-45A1-B4C5-BB888ED4CF4B")]
    public enum GRDesignerViewMode
    {
        grvmInNormalDesign = 1,
        grvmInPageDesign = 2,
        grvmInPrint = 4,
        grvmInDisplay = 8,
        grvmInScript = 0x10
    }
}
