namespace ContamBase.nsIcons
{
    /// <summary>
    /// A source/sink placed in a zone, with the extent it covers.
    /// </summary>
    public class SourceSink
    {
        public Zone zone;
        public float Xmin, Ymin, Hmin, Xmax, Ymax, Hmax;
    }
}
