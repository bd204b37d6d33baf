// Stand-in for DevExpress.XtraPrinting: the padding, alignment, border and image-size values that
// the report labels of rptGrafik take. Only the members TS825 calls.
namespace DevExpress.XtraPrinting
{
    public class PaddingInfo
    {
        public PaddingInfo(int left, int right, int top, int bottom, float dpi) { Left = left; Right = right; Top = top; Bottom = bottom; }
        public int Left { get; }
        public int Right { get; }
        public int Top { get; }
        public int Bottom { get; }
    }

    public enum TextAlignment { TopLeft, MiddleCenter }

    public enum BorderSide { None, All }

    public enum ImageSizeMode { Normal, StretchImage }
}
