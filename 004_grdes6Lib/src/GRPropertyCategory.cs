/*
 * Categories passed to GetPublishedValue and SetPublishedValue, each a separate bit; grpcMisc
 * jumps to 0x800 after grpcScript at 0x20.
 */
namespace grdes6Lib
{
    using System;
    using System.Runtime.InteropServices;
    using System.Security.Permissions;

    [Guid("CE585731-1D82-42EF-9CB4-9B7D5A101FEA")]
    public enum GRPropertyCategory
    {
        grpcDesign = 1,
        grpcLayout = 2,
        grpcAppearance = 4,
        grpcData = 8,
        grpcAction = 0x10,
        grpcScript = 0x20,
        grpcMisc = 0x800
    }
}
