// Types the interop files of this assembly use but no file declares.
// Only what some file calls; nothing more.
namespace gregn6Lib
{
    // Coclass interfaces: the *Class types and the files use them as their default interface.
    public interface GridppReport : IGridppReport { }
    public interface GRDisplayViewer : IGRDisplayViewer { }
    public interface GRPrintViewer : IGRPrintViewer { }

    // Event interfaces: the classes that implement them declare no events, so none here.
    public interface _IGridppReportEvents_Event { }
    public interface _IGRDisplayViewerEvents_Event { }
    public interface _IGRPrintViewerEvents_Event { }

    // Only named as types or base interfaces; no file calls a member on them.
    public interface IGRControl { }
    public interface IGRReportSection { }
    public interface IGRReportHeader { }
    public interface IGRFont { }
    public interface IGRStaticBox { }
    public interface IGRMemoBox { }
    public interface IGRFreeGrid { }
    public interface IGRFieldBox { }
    public interface IGRField { }
    public interface IGRFields { }
    public interface IGRGroup { }
    public interface IGRGraphics { }
    public interface IGRColumn { }
    public interface IGRColumns { }
    public interface IGRColumnContentCell { }
    public interface IGRColumnContentCells { }
    public interface IGRColumnTitleCell { }
    public interface IGRColumnTitleCells { }
    public interface IGRChartAxis { }
    public interface IGRChartSeriesCollection { }
}

namespace stdole
{
    // OLE picture, only passed through as a type (IGRPicture, IGRPictureBox).
    public interface IPicture { }
}
