/*
 * Backs a source-type picker with twelve options, each exposed as a pair: a selection flag that
 * starts false and an enabled flag that starts true. Every setter stores the value and then calls
 * OnPropertyChanged with the property's own name, so views bound through the base class see the
 * change. No code here links one flag to another; each setter touches only its own field.
 */
namespace ContamBase.nsViewModel
{
    public class SourcePickViewModel : ViewModelBase
    {
        /// <summary>
        /// Selection state for each source type, all false until a caller or binding sets one.
        /// </summary>
        private bool constant;
        private bool burst;
        private bool pressure;
        private bool depVel;
        private bool cutoff;
        private bool depRate;
        private bool decay;
        private bool depResusp;
        private bool bLD;
        private bool super;
        private bool powerLaw;
        private bool peak;

        /// <summary>
        /// All options start enabled, so every source type can be chosen until a caller switches
        /// one off.
        /// </summary>
        private bool constantEnabled = true;
        private bool burstEnabled= true;
        private bool pressureEnabled= true;
        private bool depVelEnabled= true;
        private bool cutoffEnabled= true;
        private bool depRateEnabled= true;
        private bool decayEnabled= true;
        private bool depResuspEnabled= true;
        private bool bLDEnabled= true;
        private bool superEnabled= true;
        private bool powerLawEnabled = true;
        private bool peakEnabled = true;

        /// <summary>
        /// Each setter raises the notification even when the value does not change; the name string
        /// passed must match the property name exactly, or bound views will not refresh.
        /// </summary>
        public bool Constant { get { return constant; } set { constant = value; OnPropertyChanged("Constant"); } }
        public bool Burst { get { return burst; } set { burst = value; OnPropertyChanged("Burst"); } }
        public bool Pressure { get { return pressure; } set { pressure = value; OnPropertyChanged("Pressure"); } }
        public bool DepVel { get { return depVel; } set { depVel = value; OnPropertyChanged("DepVel"); } }
        public bool Cutoff { get { return cutoff; } set { cutoff = value; OnPropertyChanged("Cutoff"); } }
        public bool DepRate { get { return depRate; } set { depRate = value; OnPropertyChanged("DepRate"); } }
        public bool Decay { get { return decay; } set { decay = value; OnPropertyChanged("Decay"); } }
        public bool DepResusp { get { return depResusp; } set { depResusp = value; OnPropertyChanged("DepResusp"); } }
        public bool BLD { get { return bLD; } set { bLD = value; OnPropertyChanged("BLD"); } }
        public bool Super { get { return super; } set { super = value; OnPropertyChanged("Super"); } }
        public bool PowerLaw { get { return powerLaw; } set { powerLaw = value; OnPropertyChanged("PowerLaw"); } }
        public bool Peak { get { return peak; } set { peak = value; OnPropertyChanged("Peak"); } }

        /// <summary>
        /// Enabled setters follow the same pattern, letting a caller grey out single source types
        /// without touching their selection flags.
        /// </summary>
        public bool ConstantEnabled { get { return constantEnabled; } set { constantEnabled = value; OnPropertyChanged("ConstantEnabled"); } }
        public bool BurstEnabled { get { return burstEnabled; } set { burstEnabled = value; OnPropertyChanged("BurstEnabled"); } }
        public bool PressureEnabled { get { return pressureEnabled; } set { pressureEnabled = value; OnPropertyChanged("PressureEnabled"); } }
        public bool DepVelEnabled { get { return depVelEnabled; } set { depVelEnabled = value; OnPropertyChanged("DepVelEnabled"); } }
        public bool CutoffEnabled { get { return cutoffEnabled; } set { cutoffEnabled = value; OnPropertyChanged("CutoffEnabled"); } }
        public bool DepRateEnabled { get { return depRateEnabled; } set { depRateEnabled = value; OnPropertyChanged("DepRateEnabled"); } }
        public bool DecayEnabled { get { return decayEnabled; } set { decayEnabled = value; OnPropertyChanged("DecayEnabled"); } }
        public bool DepResuspEnabled { get { return depResuspEnabled; } set { depResuspEnabled = value; OnPropertyChanged("DepResuspEnabled"); } }
        public bool BLDEnabled { get { return bLDEnabled; } set { bLDEnabled = value; OnPropertyChanged("BLDEnabled"); } }
        public bool SuperEnabled { get { return superEnabled; } set { superEnabled = value; OnPropertyChanged("SuperEnabled"); } }
        public bool PowerLawEnabled { get { return powerLawEnabled; } set { powerLawEnabled = value; OnPropertyChanged("PowerLawEnabled"); } }
        public bool PeakEnabled { get { return peakEnabled; } set { peakEnabled = value; OnPropertyChanged("PeakEnabled"); } }
    }
}
