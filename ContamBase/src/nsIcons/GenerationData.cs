namespace ContamBase.nsIcons
{
    /// <summary>
    /// Generation data of an exposure (occupant) icon.
    /// </summary>
    public class GenerationData
    {
        public GenerationData Copy()
        {
            return (GenerationData)MemberwiseClone();
        }
    }
}
