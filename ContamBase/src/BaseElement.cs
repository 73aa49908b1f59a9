/*
 * Defines the element contract (name, description, a fixed ElementGroup, a copy method and
 * ordering against other elements), with day-schedule and species contracts built on it, plus an
 * abstract base that stores these values. The base fixes the group at construction and lets Name
 * and Description change. It derives the list key from the current Name on each read. It orders by
 * name through one shared comparer, which CompareNames also exposes for plain strings.
 */
using System;
using System.Collections.Generic;

namespace ContamBase
{
    namespace nsElements
    {
        public interface IBaseElement : IComparable<IBaseElement>
        {
            ElementName NameElement { get; }
            string Name { get; set; }
            string Description { get; set; }
            ElementGroup Group { get; }

            IBaseElement Copy();
        }

        public enum ScheduleUnitTypes{unitless = 1, temperature = 5}

        public interface IDaySchedule : IBaseElement, IComparable<IDaySchedule>
        {
            Int16 ShapeIndicator { get; set; }
            ScheduleUnitTypes UnitType { get; }
            Int16 Units { get; set; }
            SortedElementList<int, ScheduleDataPoint> ScheduleDataPoints { get; }

        }

        public interface ISpecies : IBaseElement, IComparable<ISpecies>
        {
            float MolecularDiffusion { get; set; }
            Int16 MolecularDiffusionUnits { get; set; }
            float DefaultConcentration { get; set; }
            Int16 DefaultConcentrationUnits { get; set; }
            float EffectiveDensity { get; set; }
            Int16 EffectiveDensityUnits { get; set; }
            float MeanDiameter { get; set; }
            Int16 MeanDiameterUnits { get; set; }
            float MolecularWeight { get; set; }
            float SpecificHeat { get; set; }
            Int16 SpecificHeatUnits { get; set; }
            bool NonTrace { get; set; }
            bool Simulated { get; set; }
            float DecayRate { get; set; }
            Int16 DecayRateUnits { get; set; }
            ISpecies CreateNew(); // Create a new Copy of this object
            nsUnits.UnitTypes GetConcUnitType();
        }

        /// <summary>
        /// The name, description and group every element carries. Elements order by name, as
        /// BaseElementComparer orders names.
        /// </summary>
        public abstract class BaseElement
        {
            /// <summary>
            /// One comparer instance is shared by CompareTo and CompareNames, so ordering elements
            /// and ordering bare names give the same result.
            /// </summary>
            private static readonly IComparer<string> nameComparer = new BaseElementComparer();
            /// <summary>
            /// Set only in the constructor, so an element's group cannot change after it is built.
            /// </summary>
            private readonly ElementGroup group;

            protected BaseElement(ElementGroup Group)
            {
                this.group = Group;
                // Name and Description start as empty strings rather than null when only a group
                // is given.
                this.Name = "";
                this.Description = "";
            }

            /// <summary>
            /// Chains to the group constructor first, then overwrites its empty defaults; a null
            /// argument here is stored as null.
            /// </summary>
            protected BaseElement(ElementGroup Group, string Name, string Description)
                : this(Group)
            {
                this.Name = Name;
                this.Description = Description;
            }

            public string Name { get; set; }

            public string Description { get; set; }

            /// <summary>
            /// The key of the element in a SortedElementList, made from the current name.
            /// </summary>
            public ElementName NameElement
            {
                // A new key is built from Name on every read, so renaming an element changes the
                // key returned from then on.
                get { return new ElementName(Name); }
            }

            public ElementGroup Group
            {
                get { return group; }
            }

            public int CompareTo(IBaseElement other)
            {
                // other.Name is read directly, so other must not be null.
                return CompareNames(Name, other.Name);
            }

            public static int CompareNames(string a, string b)
            {
                return nameComparer.Compare(a, b);
            }
        }
    }
}
