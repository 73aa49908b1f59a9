using System.Collections.Generic;
using ContamBase.nsElements;
using ContamBase.nsIcons;

namespace ContamBase.nsControls
{
    /// <summary>
    /// A node of the project's control network, with the nodes it takes its inputs from.
    /// </summary>
    public class baseControl : BaseElement
    {
        public enum controlType { CT_SUP, CT_SPH, CT_SUM, CT_AVG, CT_MAX, CT_MIN, CT_SNS, CT_CVF, CT_DVF }

        public controlType control_type;
        public baseControl cInputNode1, cInputNode2;
        /// <summary>
        /// The place of the node in the calculation order, from 1; 0 while not yet placed.
        /// </summary>
        public int cseqnr;
        /// <summary>
        /// The number of inputs the node needs.
        /// </summary>
        public int inreq;

        public baseControl(controlType Type)
            : base(ElementGroup.Control)
        {
            control_type = Type;
        }
    }

    /// <summary>
    /// A super element: a control network drawn on its own level, used by super nodes.
    /// </summary>
    public class ctrlse
    {
        public IconList<baseControl> pnl = new IconList<baseControl>();
        public ILevel pld;
        /// <summary>
        /// Set when the super element is defined and when its subnodes include sensors.
        /// </summary>
        public bool CF_DEF, CF_SNS;
        public int used;
        /// <summary>
        /// The output pin of the super element.
        /// </summary>
        public baseControl pin;
    }

    /// <summary>
    /// A super node: an instance of a super element with its own subnodes.
    /// </summary>
    public class ct_sup : baseControl
    {
        public IconList<baseControl> pnl = new IconList<baseControl>();
        public ctrlse sctrle;

        public ct_sup() : base(controlType.CT_SUP) { }
    }

    /// <summary>
    /// A node that sums, averages or takes the maximum or minimum of a list of nodes.
    /// </summary>
    public class ct_sumavg : baseControl
    {
        public List<baseControl> Nodes = new List<baseControl>();

        public ct_sumavg(controlType Type) : base(Type) { }
    }

    /// <summary>
    /// A sensor of a zone (src) or of another element, at a point.
    /// </summary>
    public class ct_sns : baseControl
    {
        public enum sensorType { zone }

        public sensorType stype;
        public object src;
        public int source;
        /// <summary>
        /// Set when the sensor sits in a cell of a one-dimensional zone.
        /// </summary>
        public bool S_CELL;
        public float X, Y, relHt;

        public ct_sns() : base(controlType.CT_SNS) { }
    }

    /// <summary>
    /// A node whose values come from a continuous (CVF) or discrete (DVF) values file, by name.
    /// </summary>
    public class ct_cdvf : baseControl
    {
        public ct_cdvf(controlType Type) : base(Type) { }
    }
}
