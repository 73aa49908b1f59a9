/*
 * Converts deposition-flow values between the base unit, kg_hr, and the display units listed in
 * DepFlowConv, in either direction. UnitConvert picks a case from the unit code. Codes 0 to 32
 * turn a base value into a display value. With UnitDirection.non_base_to_base, the code is first
 * raised by 32 to the matching base_ case, which applies the inverse arithmetic. Mass units use
 * fixed factors, volume units also use vol20 and the species' molecular weight, and particle units
 * use the species' mean diameter and effective density, all taken from the static
 * SpeciesForConversion.
 */
using System;
using System.Linq;

namespace ContamBase.nsUnits
{
    /// <summary>
    /// The deposition-flow units; base_X converts X back to the base unit, 32 above it.
    /// </summary>
    public enum DepFlowConv
    {
        /// <summary>
        /// Codes run 0-9 per hour, 10-19 per minute, 20-29 per second, and 30-32 for particles per
        /// hour, minute and second. The base_ entries follow at 33-64, so base_lb_hr is 33 and
        /// base_p_sec is 64.
        /// </summary>
        kg_hr, lb_hr, g_hr, mg_hr, ug_hr, ng_hr, mg3_hr, ml3_hr, ul3_hr, nl3_hr,
        kg_min, lb_min, g_min, mg_min, ug_min, ng_min, mg3_min, ml3_min, ul3_min, nl3_min,
        kg_sec, lb_sec, g_sec, mg_sec, ug_sec, ng_sec, mg3_sec, ml3_sec, ul3_sec, nl3_sec,
        particles_hr, particles_min, particles_sec,
        base_lb_hr, base_g_hr, base_mg_hr, base_ug_hr, base_ng_hr, base_mg3_hr, base_ml3_hr, base_ul3_hr, base_nl3_hr,
        base_kg_min, base_lb_min, base_g_min, base_mg_min, base_ug_min, base_ng_min, base_mg3_min, base_ml3_min, base_ul3_min, base_nl3_min,
        base_kg_sec, base_lb_sec, base_g_sec, base_mg_sec, base_ug_sec, base_ng_sec, base_mg3_sec, base_ml3_sec, base_ul3_sec, base_nl3_sec,
        base_p_hr, base_p_min, base_p_sec
    }

    public class DepFlowConverter : SpeciesUnitConverterBase
    {
        /// <summary>
        /// This field is static, so one species serves every call until it is reassigned. Only the
        /// volume and particle cases read it, so it must hold a species before those units are
        /// converted.
        /// </summary>
        public static nsElements.ISpecies SpeciesForConversion;

        /// <summary>
        /// Returns Value in the unit that the code and direction select. For example, 0.5 with code
        /// 2 (g_hr) in the forward direction gives 500, and 500 with code 2 and non_base_to_base
        /// goes to base_g_hr and gives 500 * m.
        /// </summary>
        public static double UnitConvert(double Value, Int16 Cnvrt, UnitDirection Direction)
        {
            // This little bit of Magic converts from displayUnit to BaseUnit if the UnitDirection is set to non_base_to_base (displayunit)
            int c = (int)Cnvrt;
            // Code 0 is left alone because shifting it by 32 would land on particles_sec, and
            // kg_hr needs no conversion anyway. Every other code from 1 to 32 moves to its base_
            // case; for example, 3 (mg_hr) becomes 35 (base_mg_hr).
            if (Direction == UnitDirection.non_base_to_base && c != (int)DepFlowConv.kg_hr)
                c = c + 32;

            // A code with no case, such as 70, or a shifted code above 64, skips every case and
            // reaches the final return unchanged.
            switch (c)
            {
                case (int)DepFlowConv.kg_hr:
                    return Value;

                case (int)DepFlowConv.lb_hr: //1
                    // Pounds come from kg by the factor 2.2046. The base_lb_ cases divide by the
                    // same factor, undoing it.
                    return Value * 2.2046;
                case (int)DepFlowConv.g_hr: //2
                    return Value * 1E3;
                case (int)DepFlowConv.mg_hr: //3
                    // The mass prefixes step by powers of 1E3: g, mg, ug and ng use 1E3 to the 1st
                    // through 4th power, so 2 kg_hr becomes 2E9 ug_hr.
                    return Value * Math.Pow(1E3, 2);
                case (int)DepFlowConv.ug_hr: //4
                    return Value * Math.Pow(1E3, 3);
                case (int)DepFlowConv.ng_hr: //5
                    return Value * Math.Pow(1E3, 4);
                case (int)DepFlowConv.mg3_hr: //6
                    // Volume cases multiply by vol20 and divide by the species' molecular weight.
                    // ml3, ul3 and nl3 add 1E3 to the 1st through 3rd power on top of the mg3
                    // arithmetic.
                    return Value * vol20 / SpeciesForConversion.MolecularWeight;
                case (int)DepFlowConv.ml3_hr: //7
                    return Value * 1E3 * vol20 / SpeciesForConversion.MolecularWeight;
                case (int)DepFlowConv.ul3_hr: //8
                    return Value * Math.Pow(1E3, 2) * vol20 / SpeciesForConversion.MolecularWeight;
                case (int)DepFlowConv.nl3_hr: //9
                    return Value * Math.Pow(1E3, 3) * vol20 / SpeciesForConversion.MolecularWeight;

                case (int)DepFlowConv.kg_min: // 10
                    // Per-minute codes repeat the per-hour arithmetic and then multiply by 60, so
                    // 2 with code 10 gives 120.
                    return Value * 60;

                case (int)DepFlowConv.lb_min: // 11
                    return Value * 2.2046 * 60;
                case (int)DepFlowConv.g_min: // 12
                    return Value * 1E3 * 60;
                case (int)DepFlowConv.mg_min: // 13
                    return Value * Math.Pow(1E3, 2) * 60;
                case (int)DepFlowConv.ug_min: // 14
                    return Value * Math.Pow(1E3, 3) * 60;
                case (int)DepFlowConv.ng_min: // 15
                    return Value * Math.Pow(1E3, 4) * 60;
                case (int)DepFlowConv.mg3_min: // 16
                    return Value * vol20 / SpeciesForConversion.MolecularWeight * 60;
                case (int)DepFlowConv.ml3_min: // 17
                    return Value * 1E3 * vol20 / SpeciesForConversion.MolecularWeight * 60;
                case (int)DepFlowConv.ul3_min: // 18
                    return Value * Math.Pow(1E3, 2) * vol20 / SpeciesForConversion.MolecularWeight * 60;
                case (int)DepFlowConv.nl3_min: // 19
                    return Value * Math.Pow(1E3, 3) * vol20 / SpeciesForConversion.MolecularWeight * 60;

                case (int)DepFlowConv.kg_sec: // 20
                    // Per-second codes repeat it and multiply by 3600, so 2 with code 20 gives
                    // 7200.
                    return Value * 3600;

                case (int)DepFlowConv.lb_sec: // 21
                    return Value * 2.2046 * 3600;
                case (int)DepFlowConv.g_sec: // 22
                    return Value * 1E3 * 3600;
                case (int)DepFlowConv.mg_sec: // 23
                    return Value * Math.Pow(1E3, 2) * 3600;
                case (int)DepFlowConv.ug_sec: // 24
                    return Value * Math.Pow(1E3, 3) * 3600;
                case (int)DepFlowConv.ng_sec: // 25
                    return Value * Math.Pow(1E3, 4) * 3600;
                case (int)DepFlowConv.mg3_sec: // 26
                    return Value * vol20 / SpeciesForConversion.MolecularWeight * 3600;
                case (int)DepFlowConv.ml3_sec: // 27
                    return Value * 1E3 * vol20 / SpeciesForConversion.MolecularWeight * 3600;
                case (int)DepFlowConv.ul3_sec: // 28
                    return Value * Math.Pow(1E3, 2) * vol20 / SpeciesForConversion.MolecularWeight * 3600;
                case (int)DepFlowConv.nl3_sec: // 29
                    return Value * Math.Pow(1E3, 3) * vol20 / SpeciesForConversion.MolecularWeight * 3600;

                case (int)DepFlowConv.particles_hr: // 30
                    // Particle counts come from dividing by the constant times MeanDiameter cubed
                    // times EffectiveDensity. A zero diameter or density makes that divisor zero,
                    // so the double result becomes infinite, or NaN when Value is also zero.
                    return Value / (0.5235987860702743 * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.EffectiveDensity);

                case (int)DepFlowConv.particles_min: // 31
                    // The per-minute and per-second particle cases apply 60 and 3600 after that
                    // division.
                    return Value / (0.5235987860702743 * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.EffectiveDensity) * 60;

                case (int)DepFlowConv.particles_sec: // 32
                    return Value / (0.5235987860702743 * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.EffectiveDensity) * 3600;




                // kg_hr is BASE UNIT
                // lb_hr
                case (int)DepFlowConv.base_lb_hr: // 32 enum + 1  
                    // Each base_ case undoes the display case 32 codes below it, dividing where
                    // that case multiplies and multiplying where it divides.
                    return Value / 2.2046;
                // g_hr
                case (int)DepFlowConv.base_g_hr: // 32 enum + 2
                    // The reverse mass prefixes use the base class's m, raised to the same power
                    // that the forward case applies to 1E3.
                    return Value * m;
                // mg_hr
                case (int)DepFlowConv.base_mg_hr: // 32 enum + 3
                    return Value * Math.Pow(m, 2);
                // ug_hr
                case (int)DepFlowConv.base_ug_hr: // 32 enum + 4
                    return Value * Math.Pow(m, 3);
                // ng_hr
                case (int)DepFlowConv.base_ng_hr: // 32 enum + 5
                    return Value * Math.Pow(m, 4);
                // mg3_hr
                case (int)DepFlowConv.base_mg3_hr: // 32 enum + 6
                    // Reverse volume cases multiply by molecular weight and divide by vol20, the
                    // inverse of the forward volume arithmetic.
                    return Value * SpeciesForConversion.MolecularWeight / vol20;
                // ml3_hr
                case (int)DepFlowConv.base_ml3_hr: // 32 enum + 7
                    return Value * m * SpeciesForConversion.MolecularWeight / vol20;
                // ul3_hr
                case (int)DepFlowConv.base_ul3_hr: // 32 enum + 8
                    return Value * Math.Pow(m, 2) * SpeciesForConversion.MolecularWeight / vol20;
                // nl3_hr
                case (int)DepFlowConv.base_nl3_hr: // 32 enum + 9
                    return Value * Math.Pow(m, 3) * SpeciesForConversion.MolecularWeight / vol20;


                // Per Minute
                case (int)DepFlowConv.base_kg_min: // 32 enum + 10
                    // Reverse per-minute cases divide by 60. For example, 120 with code 10 and
                    // non_base_to_base becomes code 42 and gives 2.
                    return Value / 60;
                // lb_min
                case (int)DepFlowConv.base_lb_min: // 32 enum + 11
                    return Value / 2.2046 / 60;
                // g_min
                case (int)DepFlowConv.base_g_min: // 32 enum + 12
                    return Value * m / 60;
                // mg_min
                case (int)DepFlowConv.base_mg_min: // 32 enum + 13
                    return Value * Math.Pow(m, 2) / 60;
                // ug_min
                case (int)DepFlowConv.base_ug_min: // 32 enum + 14
                    return Value * Math.Pow(m, 3) / 60;
                // ng_min
                case (int)DepFlowConv.base_ng_min: // 32 enum + 15
                    return Value * Math.Pow(m, 4) / 60;
                // mg3_min
                case (int)DepFlowConv.base_mg3_min: // 32 enum + 16
                    return Value * SpeciesForConversion.MolecularWeight / vol20 / 60;
                // ml3_min
                case (int)DepFlowConv.base_ml3_min: // 32 enum + 17
                    return Value * m * SpeciesForConversion.MolecularWeight / vol20 / 60;
                // ul3_min
                case (int)DepFlowConv.base_ul3_min: // 32 enum + 18
                    return Value * Math.Pow(m, 2) * SpeciesForConversion.MolecularWeight / vol20 / 60;
                // nl3_min
                case (int)DepFlowConv.base_nl3_min: // 32 enum + 19
                    return Value * Math.Pow(m, 3) * SpeciesForConversion.MolecularWeight / vol20 / 60;

                // Per Second
                case (int)DepFlowConv.base_kg_sec: // 32 enum + 20
                    // Reverse per-second cases divide by 3600, so 7200 with code 20 in that
                    // direction gives 2.
                    return Value / 3600;
                // lb_sec
                case (int)DepFlowConv.base_lb_sec: // 32 enum + 21
                    return Value / 2.2046 / 3600;
                // g_sec
                case (int)DepFlowConv.base_g_sec: // 32 enum + 22
                    return Value * m / 3600;
                // mg_sec
                case (int)DepFlowConv.base_mg_sec: // 32 enum + 23
                    return Value * Math.Pow(m, 2) / 3600;
                // ug_sec
                case (int)DepFlowConv.base_ug_sec: // 32 enum + 24
                    return Value * Math.Pow(m, 3) / 3600;
                // ng_sec
                case (int)DepFlowConv.base_ng_sec: // 32 enum + 25
                    return Value * Math.Pow(m, 4) / 3600;
                // mg3_sec
                case (int)DepFlowConv.base_mg3_sec: // 32 enum + 26
                    return Value * SpeciesForConversion.MolecularWeight / vol20 / 3600;
                // ml3_sec
                case (int)DepFlowConv.base_ml3_sec: // 32 enum + 27
                    return Value * m * SpeciesForConversion.MolecularWeight / vol20 / 3600;
                // ul3_sec
                case (int)DepFlowConv.base_ul3_sec: // 32 enum + 28
                    return Value * Math.Pow(m, 2) * SpeciesForConversion.MolecularWeight / vol20 / 3600;
                // nl3_sec
                case (int)DepFlowConv.base_nl3_sec: // 32 enum + 29
                    return Value * Math.Pow(m, 3) * SpeciesForConversion.MolecularWeight / vol20 / 3600;

                // p_hr
                case (int)DepFlowConv.base_p_hr: // 32 enum + 30
                    // Reverse particle cases multiply by the same divisor the forward cases use,
                    // then divide by 60 or 3600 for minutes and seconds.
                    return Value * (0.5235987860702743 * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.EffectiveDensity);

                // p_min
                case (int)DepFlowConv.base_p_min: // 32 enum + 31
                    return Value * (0.5235987860702743 * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.EffectiveDensity) / 60;

                // p_sec
                case (int)DepFlowConv.base_p_sec: // 32 enum + 32
                    return Value * (0.5235987860702743 * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.MeanDiameter * SpeciesForConversion.EffectiveDensity) / 3600;
            }

            // Reached only for codes that have no case; the value passes through unconverted.
            return Value;
        }


    }
}
