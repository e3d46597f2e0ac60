/*
 * Dual COM interface through which extruded boss features are added to a part, built from a
 * sketch.
 */
using System.ComponentModel;
using System.Runtime.InteropServices;

namespace ValreVo
{
    // Interface IADPartFeatures
    [ComVisible(true)]
    [Guid("97EEFDBF-7FF3-43AB-9E50-FD3E3B5FDCD3")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Description("IADPartFeatures interface")]
    public interface IADPartFeatures
    {
        /// <summary>
        /// endCondition and direction are marshaled as IDispatch, so any automation object can be
        /// passed; endConditionType and directionType pick the kind of condition, and
        /// ADPartEndConditionBlind and ADDirectionNone are the only values their enums define.
        /// </summary>
        [Description("Adds an extruded boss feature from the given sketch")]
        [DispId(1)]
        IADPartFeature AddExtrudedBoss([In] IADSketch sketch, [In] double depth, [In] ADPartFeatureEndCondition endConditionType, [In] IADOccurrence endConditionOccurrence, [In, MarshalAs(UnmanagedType.IDispatch)] object endCondition, [In] double toGeometryOffset, [In] ADDirectionType directionType, [In] IADOccurrence directionOccurrence, [In, MarshalAs(UnmanagedType.IDispatch)] object direction, [In] bool isDirectionReversed, [In] double draftAngle, [In] bool isOutwardDraft, [In] string featureName, [In] string depthParameterName, [In] string draftParameterName);
    }
}
