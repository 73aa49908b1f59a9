using System;

namespace ContamBase.nsElements.nsFilterElements
{
#if COVERT
    [Serializable()]
#endif
    public class GaseousFilterSpeciesData : IComparable<GaseousFilterSpeciesData>
    {
        private ISpecies Species;
        public float BreakThruEff;
        public SortedElementList<float, GaseousFilterDataPoint> PointList;

        #region Properties
        public string SpeciesName
        {
            get { return this.Species.Name; }
        }
        #endregion

        public GaseousFilterSpeciesData(ISpecies MySpecies, float breakThruEff)
        {
            Species = MySpecies;
            BreakThruEff = breakThruEff;
            PointList = new SortedElementList<float, GaseousFilterDataPoint>(); 
        }

        private GaseousFilterSpeciesData()
        {
            PointList = new SortedElementList<float, GaseousFilterDataPoint>();
        }

        #region Method Implementations, IComparable
        int IComparable<GaseousFilterSpeciesData>.CompareTo(GaseousFilterSpeciesData sd)
        {
            return BaseElement.CompareNames(Species.Name, sd.Species.Name);
        }
        #endregion

        public GaseousFilterSpeciesData Copy()
        {
            GaseousFilterSpeciesData fsd = new GaseousFilterSpeciesData();
            fsd.BreakThruEff = this.BreakThruEff;

            foreach (GaseousFilterDataPoint dp in PointList)
            {
                GaseousFilterDataPoint newdp = dp.Copy();
                fsd.PointList.Add(newdp.Loading, newdp);
            }

            fsd.Species = this.Species;

            return fsd;
        }

        public override string ToString()
        {
            return Species.Name;
        }
    }

#if COVERT    
    [Serializable()]
#endif
    public class GaseousFilterElement : TypedFilterElement
    {
        public SortedElementList<ElementName, GaseousFilterSpeciesData> AllSpeciesData;

        public GaseousFilterElement() : 
            base(FilterElementType.Simple_Gaseous) 
        {
            AllSpeciesData = new SortedElementList<ElementName, GaseousFilterSpeciesData>();
        }

        public GaseousFilterElement(string name, string description, float area, float depth, float density, short u_ad, short u_dens)
            : base(name, description, FilterElementType.Simple_Gaseous, area, depth, density, u_ad, u_dens)
        {
            AllSpeciesData = new SortedElementList<ElementName, GaseousFilterSpeciesData>();
        }

        public GaseousFilterElement Copy()
        {
            GaseousFilterElement gfe = new GaseousFilterElement();

            foreach(GaseousFilterSpeciesData SpeciesData in AllSpeciesData)
            {
                GaseousFilterSpeciesData newSpeciesData = SpeciesData.Copy();
                gfe.AllSpeciesData.Add(new ElementName(SpeciesData.SpeciesName), newSpeciesData);
            }

            gfe.Area = this.Area;
            gfe.Density = this.Density;
            gfe.Depth = this.Depth;
            gfe.Description = this.Description;
            gfe.Name = this.Name;
            return gfe;
        }

    }
}
