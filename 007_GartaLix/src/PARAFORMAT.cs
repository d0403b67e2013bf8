/*
 * Mirrors the native paragraph-format record field by field, so it can be passed to a rich edit
 * control as is. Sequential layout keeps the declared order, so fields must not be reordered,
 * added or resized, or the native side would read the wrong offsets.
 */
using System.Runtime.InteropServices;

namespace GartaLix
{
    /// <summary>
    /// Formato di paragrafo delle RichTextBox (PARAFORMAT2 di Win32) per il messaggio EM_SETPARAFORMAT.
    /// </summary>
    [StructLayout(LayoutKind.Sequential)]
    public struct PARAFORMAT
    {
        /// <summary>
        /// The control reads this as the size of the record it receives, so it must hold the
        /// marshalled size of this struct.
        /// </summary>
        public int cbSize;
        /// <summary>
        /// Bit mask that selects which of the following members the control applies; members whose
        /// bit is clear are ignored.
        /// </summary>
        public int dwMask;
        public short wNumbering;
        public short wReserved;
        public int dxStartIndent;
        public int dxRightIndent;
        public int dxOffset;
        public short wAlignment;
        public short cTabCount;
        /// <summary>
        /// Inlines exactly 32 ints in the native layout; cTabCount says how many of them are in
        /// use.
        /// </summary>
        [MarshalAs(UnmanagedType.ByValArray, SizeConst = 32)]
        public int[] rgxTabs;
        public int dySpaceBefore;
        public int dySpaceAfter;
        public int dyLineSpacing;
        public short sStyle;
        public byte bLineSpacingRule;
        public byte bOutlineLevel;
        public short wShadingWeight;
        public short wShadingStyle;
        public short wNumberingStart;
        public short wNumberingStyle;
        public short wNumberingTab;
        public short wBorderSpace;
        public short wBorderWidth;
        public short wBorders;
    }
}
