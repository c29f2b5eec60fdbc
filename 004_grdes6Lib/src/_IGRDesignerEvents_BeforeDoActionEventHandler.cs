/*
 * Handler type for BeforeDoAction, taking the same GRDesignerAction argument as that event, DispId
 * 8.
 */
namespace grdes6Lib
{
    using System;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _IGRDesignerEvents_BeforeDoActionEventHandler([In, ComAliasName("grdes6Lib.GRDesignerAction")] GRDesignerAction Action);
}
