/*
 * Declares a read-only dual COM interface for a revolved part feature. It exposes whether the
 * feature cuts material, the profile sketch, the angle parameter and the axis reference.
 */
using System;
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADRevolutionFeature
    [ComVisible(true)]
    [Guid("B73214C5-C55F-46a5-933F-A0D12A9CDEFA")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADRevolutionFeature interface")]
    public interface IADRevolutionFeature : IADPartFeature
    {

        [Description("Returns True if revolved feature is a cutout")]
        [DispId(1)]
        bool IsCutout
        {
            get;
        }

        [Description("Returns the sketch used to create revolution")]
        [DispId(2)]
        IADSketch Sketch
        {
            get;
        }

        /// <summary>
        /// The angle comes back as a parameter object rather than a number, so its value is read
        /// through IADParameter.
        /// </summary>
        [Description("Returns the parameter driving the angle of revolution")]
        [DispId(3)]
        IADParameter AngleParameter
        {
            get;
        }

        /// <summary>
        /// The axis is wrapped in a target proxy, so one property covers both a design axis and a
        /// linear edge together with its occurrence.
        /// </summary>
        [Description("Gets the target proxy containing Occurrence and axis of revolution which can be a design axis or linear edge")]
        [DispId(4)]
        IADTargetProxy Axis
        {
            get;
        }

    }
}
