// Types the interop files of this assembly use but no file declares.
namespace grdes6Lib
{
    // Coclass interface: GRDesignerClass implements it beside IGRDesigner.
    public interface GRDesigner : IGRDesigner { }

    // Event interface: its implementers declare no events, so none here.
    public interface _IGRDesignerEvents_Event { }
}
