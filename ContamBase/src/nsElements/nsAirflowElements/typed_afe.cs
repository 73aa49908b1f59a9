namespace ContamBase.nsElements.nsAirflowElements
{
    /// <summary>
    /// An airflow element of one type, with the icon it is drawn with.
    /// </summary>
    public abstract class typed_afe : BaseElement
    {
        /// <summary>
        /// Curve elements take 24 plus their curve type, duct curve elements 38 plus it.
        /// </summary>
        public enum enumAfe_type
        {
            PL_ORFC = 1, PL_LEAK1, PL_LEAK2, PL_CONN, PL_QCN, PL_FCN, PL_TEST1, PL_TEST2, PL_CRACK, PL_STAIR, PL_SHAFT, PL_BDQ, PL_BDF,
            QF_QAB, QF_FAB, QF_CRACK, QF_TEST2, DR_DOOR, DR_PL2, FN_CMF, FN_CVF, FN_FAN, SR_JWA,
            DD_DWC = 29, DD_PLR, DD_QCN, DD_FCN, DD_CMF, DD_CVF, DD_FAN, DD_BDQ, DD_BDF
        }

        public short icon;

        protected typed_afe(string Name, string Description, short icon, enumAfe_type Type)
            : base(ElementGroup.AFE, Name, Description)
        {
            this.icon = icon;
            this.Afe_Type = Type;
        }

        public enumAfe_type Afe_Type { get; protected set; }

        public enumAfe_type afeType
        {
            get { return Afe_Type; }
        }
    }

    /// <summary>
    /// Icon numbers, as the elements use them: 23 for most, 28 for fans, 155 for duct elements.
    /// </summary>
    public enum icon_nr { BELL = 23, BOX = 28, FN_BOX = 155 }

    /// <summary>
    /// Codes of elements that have no icon on the sketchpad.
    /// </summary>
    public enum enumNoSketchObjCodes { PL_LEAK2_NoSketch }

    /// <summary>
    /// Standard unit indexes: cm2 is "cm²" in UnitStrings.Area.
    /// </summary>
    public enum UnitStandard { cm2 = 2 }
}
