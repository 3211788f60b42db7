// Stand-in for DevExpress.XtraEditors.Mask (DevExpress can't be had; see README.md, Stand-ins):
// an editor's input mask settings.
namespace DevExpress.XtraEditors.Mask
{
    public enum MaskType { None, RegEx }

    public class MaskProperties
    {
        public MaskType MaskType { get; set; }
        public string EditMask { get; set; } = "";
        public char PlaceHolder { get; set; } = '_';
    }
}
