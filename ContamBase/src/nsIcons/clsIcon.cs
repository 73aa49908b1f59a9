namespace ContamBase.nsIcons
{
    /// <summary>
    /// An icon drawn on a level of the sketchpad: its symbol (a SymbolNums code), its cell and the
    /// number of the element it stands for in its project list.
    /// </summary>
    public class clsIcon
    {
        public short icon;
        public short row, col;
        public int number;
    }
}
