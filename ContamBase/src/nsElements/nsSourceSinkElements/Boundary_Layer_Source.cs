/*
 * A source-model element for a species holding film mass transfer, film density, partition and
 * adsorbent values, with unit codes where they are given. Copy builds a new instance, while CopyTo
 * writes this source's values into an existing one. Both take Species from this source's Species
 * property.
 */
using System;

namespace ContamBase.nsElements.nsSourceSinkElements
{
    public class Boundary_Layer_Source : Simple_Source, ITyped_Source
    {
        public float AverageFilmMassTransferCoefficient;
        public Int16 U_afmtc;

        public float FilmDensityOfAir;
        public Int16 U_fdoa;

        public float Partition_Coefficient;
        public float AdsorbentMassUnitArea;
        public Int16 U_amua;

        /// <summary>
        /// The species and the boundary-layer source type are passed to Simple_Source, and all four
        /// values start at zero.
        /// </summary>
        public Boundary_Layer_Source(ISpecies species) : base(species, enumSourceType.Boundary_Layer_Diffusion_Controlled)
        {
            Partition_Coefficient = 0f;
            AverageFilmMassTransferCoefficient = 0;
            FilmDensityOfAir = 0;
            AdsorbentMassUnitArea = 0;
        }

        #region Generic interface functions
        /// <summary>
        /// Forwards the IBaseElement comparison to the CompareTo overload visible on this class, so
        /// both forms agree.
        /// </summary>
        int IComparable<IBaseElement>.CompareTo(IBaseElement other)
        {
            return CompareTo(other);
        }
        #endregion

        /// <summary>
        /// Gives IBaseElement callers the typed Copy's result.
        /// </summary>
        IBaseElement IBaseElement.Copy()
        {
            return Copy();
        }

        public Boundary_Layer_Source Copy()
        {
            // The constructor sets the species here, which is why, unlike CopyTo, Species is not
            // assigned again below.
            Boundary_Layer_Source bls = new Boundary_Layer_Source(this.Species);

            bls.AdsorbentMassUnitArea = this.AdsorbentMassUnitArea;
            bls.AverageFilmMassTransferCoefficient = this.AverageFilmMassTransferCoefficient;
            bls.Description = this.Description;
            bls.FilmDensityOfAir = this.FilmDensityOfAir;
            bls.Name = this.Name;
            bls.Partition_Coefficient = this.Partition_Coefficient;
            bls.U_afmtc = this.U_afmtc;
            bls.U_amua = this.U_amua;
            bls.U_fdoa = this.U_fdoa;

            return bls;
        }

        public ITyped_Source CopyTo(ITyped_Source BoundarySource)
        {
            // The target must be a Boundary_Layer_Source; any other source type makes this cast
            // throw InvalidCastException.
            Boundary_Layer_Source BLS = (Boundary_Layer_Source)BoundarySource;

            BLS.AdsorbentMassUnitArea = this.AdsorbentMassUnitArea;
            BLS.AverageFilmMassTransferCoefficient = this.AverageFilmMassTransferCoefficient;
            BLS.Description = this.Description;
            BLS.FilmDensityOfAir = this.FilmDensityOfAir;
            BLS.Name = this.Name;
            BLS.Species = this.Species;
            BLS.Partition_Coefficient = this.Partition_Coefficient;
            BLS.U_afmtc = this.U_afmtc;
            BLS.U_amua = this.U_amua;
            BLS.U_fdoa = this.U_fdoa;

            // Returns the same target it was given, now filled in, rather than a new object.
            return BLS;
        }
    }
}
