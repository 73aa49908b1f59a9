namespace ContamBase
{
    namespace nsElements
    {
        /// <summary>
        /// Members take implicit values from 0 in order, as the summaries show. Add new groups at
        /// the end, or stored integer values will map to different groups.
        /// </summary>
        public enum ElementGroup
        {
            /// <summary>
            /// 0
            /// </summary>
            Species, 
            /// <summary>
            /// 1
            /// </summary>
            DaySchedule, 
            /// <summary>
            /// 2
            /// </summary>
            WeekSchedule, 
            /// <summary>
            /// 3
            /// </summary>
            Filters, 
            /// <summary>
            /// 4
            /// </summary>
            Sources,
            /// <summary>
            /// 5
            /// </summary>
            AFE,
            /// <summary>
            /// 6
            /// </summary>
            WPP,
            /// <summary>
            /// 7
            /// </summary>
            KR,
            /// <summary>
            /// 8
            /// </summary>
            AHS,
            /// <summary>
            /// 9
            /// </summary>
            Limit,
            /// <summary>
            /// 10
            /// </summary>
            Control,
            /// <summary>
            /// 11
            /// </summary>
            OccSchedule,
            /// <summary>
            /// 12
            /// </summary>
            ProjectCase
        }
    }
}
