/*
 * Each value is a sum of GRDesignerViewMode bits, e.g. grvsNomalPrintDisplay 13 = 1 normal + 4
 * print + 8 display. No style includes the 0x10 script bit.
 */
namespace grdes6Lib
{
    using System;
    using System.Runtime.InteropServices;
    using System.Security.Permissions;

    [Guid("444B555A-5902-41DB-A6FD-BC365BD07F64")]
    public enum GRDesignerViewStyle
    {
        grvsOnlyNormal = 1,
        grvsOnlyPage = 2,
        grvsNormalPage = 3,
        grvsNomalPrint = 5,
        grvsNomalPrintDisplay = 13,
        grvsPagePrint = 6,
        grvsPagePrintDisplay = 14,
        grvsNomalPagePrint = 7,
        grvsNomalPagePrintDisplay = 15
    }
}
