// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; layout is stored, nothing is drawn.
// Stimulsoft.Report.BarCodes: the bar-code kinds and the look of a bar code; the code itself is not drawn.
using System.Drawing;
using Stimulsoft.Base.Drawing;

namespace Stimulsoft.Report.BarCodes
{
    public enum StiEanSupplementType { None }
    public enum StiQRCodeErrorCorrectionLevel { Level1 }
    public enum StiQRCodeSize { Automatic }

    public class StiEAN13BarCodeType
    {
        public StiEAN13BarCodeType(double module, double height, StiEanSupplementType supplementType, string supplementCode, bool flag1)
        {
            Module = module;
            Height = height;
            SupplementType = supplementType;
            SupplementCode = supplementCode;
            Flag1 = flag1;
        }

        public double Module { get; set; }
        public double Height { get; set; }
        public StiEanSupplementType SupplementType { get; set; }
        public string SupplementCode { get; set; }
        public bool Flag1 { get; set; }
    }

    public class StiQRCodeBarCodeType
    {
        public StiQRCodeBarCodeType(double module, StiQRCodeErrorCorrectionLevel errorCorrectionLevel, StiQRCodeSize size)
        {
            Module = module;
            ErrorCorrectionLevel = errorCorrectionLevel;
            Size = size;
        }

        public double Module { get; set; }
        public StiQRCodeErrorCorrectionLevel ErrorCorrectionLevel { get; set; }
        public StiQRCodeSize Size { get; set; }
    }

    public partial class StiBarCode
    {
        public bool AutoScale { get; set; }
        public Color BackColor { get; set; }
        public Color ForeColor { get; set; }
        /// <summary>A StiEAN13BarCodeType or a StiQRCodeBarCodeType.</summary>
        public object BarCodeType { get; set; }
        public Font Font { get; set; }
        public StiHorAlignment HorAlignment { get; set; }
    }
}
