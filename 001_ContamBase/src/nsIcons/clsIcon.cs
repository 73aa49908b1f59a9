namespace ContamBase.nsIcons
{
    /// <summary>
    /// An icon drawn on a level of the sketchpad.
    /// </summary>
    public class clsIcon
    {
    }
}
