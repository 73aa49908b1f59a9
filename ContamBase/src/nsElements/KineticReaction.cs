namespace ContamBase.nsElements
{
    /// <summary>
    /// A kinetic reaction element, as zones and junctions refer to it.
    /// </summary>
    public class KineticReaction : BaseElement
    {
        public KineticReaction()
            : base(ElementGroup.KR)
        {
        }
    }
}
