/*
 * Declares the dual COM automation interfaces through which outside code reads and edits the
 * design model: sketches and their figures, part features, sessions, saved views and shells. The
 * objects form a navigable graph: a sessions collection yields sessions, a session exposes
 * parameters, geometry and selection, a sketch lists its figures and dimensions, and each figure
 * points back to its sketch and to the shared root. Sketch edits follow a bracketed order:
 * BeginChange or BeginChangeEx first, then the changes, then EndChange to commit them. Persistent
 * keys leave the model as byte SAFEARRAYs, and IADSession.BindKeyToItem takes the same kind of
 * array to find the element again.
 */
namespace ValreVo
{
  using System;
	using System.Runtime.InteropServices;

  /// <summary>
  /// The Guid is the interface identifier that COM clients query for, so changing it cuts off every
  /// compiled client. Because the interface is dual, members are reachable both through vtable
  /// slots in declaration order and through IDispatch by DispId, so reordering members or
  /// renumbering DispIds breaks early-bound or late-bound callers respectively.
  /// </summary>
  [System.Runtime.InteropServices.Guid("498750AD-6DF1-4b08-88DC-091D2DDCD06E")]
  [System.Runtime.InteropServices.ComVisible(true), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
  [System.ComponentModel.DescriptionAttribute("IADSketch interface")]
  public interface IADSketch
  {
    /// <summary>
    /// Returns an ADObjectType value, so a caller holding only an untyped dispatch pointer can tell
    /// what kind of object it has before casting.
    /// </summary>
    [System.Runtime.InteropServices.DispId(1)]
    [System.ComponentModel.DescriptionAttribute("Returns a pre-defined constant that identifies the type of this object")]
    ValreVo.ADObjectType Type { get; }
    [System.Runtime.InteropServices.DispId(2)]
    [System.ComponentModel.DescriptionAttribute("Gets/sets the name of this design sketch")]
    string Name { get; set; }
    /// <summary>
    /// The root is the same entry object reachable from figures and sessions, which lets a caller
    /// climb back to the top of the graph from any sketch.
    /// </summary>
    [System.Runtime.InteropServices.DispId(3)]
    [System.ComponentModel.DescriptionAttribute("Returns the automation root")]
    ValreVo.IADRoot Root { get; }
    [System.Runtime.InteropServices.DispId(4)]
    [System.ComponentModel.DescriptionAttribute("Returns the design session containing this sketch")]
    ValreVo.IADDesignSession Session { get; }
    /// <summary>
    /// Each figure's Sketch property points back here, so the figures collection and the
    /// figure-to-sketch link describe the same ownership from both sides.
    /// </summary>
    [System.Runtime.InteropServices.DispId(5)]
    [System.ComponentModel.DescriptionAttribute("Returns the collection of primitive figures in this sketch")]
    ValreVo.IADSketchFigures Figures { get; }
    [System.Runtime.InteropServices.DispId(6)]
    [System.ComponentModel.DescriptionAttribute("Returns True if the sketch is geometrically closed")]
    bool IsClosed { get; }
    /// <summary>
    /// The normal is returned as a vector object rather than three doubles, so callers read its
    /// components through IADVector.
    /// </summary>
    [System.Runtime.InteropServices.DispId(7)]
    [System.ComponentModel.DescriptionAttribute("Gets the sketch plane normal")]
    ValreVo.IADVector SketchPlaneNormal { get; }
    /// <summary>
    /// The proxy pairs the plane-defining object, either a design plane or a planar face, with its
    /// occurrence where one applies, so the plane can be resolved within an assembly context.
    /// </summary>
    [System.Runtime.InteropServices.DispId(8)]
    [System.ComponentModel.DescriptionAttribute("Gets the target proxy containing the object used to define sketch plane which can be a design plane or a planar face and Occurrence if any")]
    ValreVo.IADTargetProxy SketchPlane { get; }
    [System.Runtime.InteropServices.DispId(9)]
    [System.ComponentModel.DescriptionAttribute("Returns true if sketch has been consumed by a part feature")]
    bool IsConsumed { get; }
    /// <summary>
    /// Read IsConsumed before using this; when no feature consumes the sketch there is nothing
    /// meaningful to return.
    /// </summary>
    [System.Runtime.InteropServices.DispId(10)]
    [System.ComponentModel.DescriptionAttribute("Returns part feature consuming this sketch")]
    ValreVo.IADPartFeature ConsumingFeature { get; }
    /// <summary>
    /// Deletion applies only while IsConsumed is false, since a consuming feature still depends on
    /// this sketch's geometry.
    /// </summary>
    [System.Runtime.InteropServices.DispId(11)]
    [System.ComponentModel.DescriptionAttribute("Removes sketch from design if it is not consumed by a feature")]
    void Delete();
    /// <summary>
    /// Opens an edit that EndChange closes; changes made between the two calls are committed
    /// together.
    /// </summary>
    [System.Runtime.InteropServices.DispId(12)]
    [System.ComponentModel.DescriptionAttribute("Method to signal that the sketch is to enter \'edit\' mode.")]
    void BeginChange();
    /// <summary>
    /// The origin and the two directions define the local 2D frame in which sketch coordinates are
    /// read for the length of this edit; it closes with the same EndChange as BeginChange.
    /// </summary>
    [System.Runtime.InteropServices.DispId(13)]
    [System.ComponentModel.DescriptionAttribute("Method to signal that the sketch is entering \'edit\' mode; a local 2D sketch coordinate system to be used for duration of the edit is also passed in.")]
    void BeginChangeEx([System.Runtime.InteropServices.In()] ValreVo.IADPoint pOrigin, [System.Runtime.InteropServices.In()] ValreVo.IADVector pXAxis, [System.Runtime.InteropServices.In()] ValreVo.IADVector pYDirection);
    [System.Runtime.InteropServices.DispId(14)]
    [System.ComponentModel.DescriptionAttribute("Method to signal that changes to sketch are to be committed and the sketch is to exit \'edit\' mode.")]
    void EndChange();
    /// <summary>
    /// The point goes in by reference and the two coordinates come back as out doubles, so no new
    /// object is created for the 2D result; MapFromSketchToWorld performs the reverse mapping.
    /// </summary>
    [System.Runtime.InteropServices.DispId(15)]
    [System.ComponentModel.DescriptionAttribute("Method to transform a point defined in 3D world coordinate system into the sketch\'s 2D local coordinate system.")]
    void MapFromWorldToSketch([System.Runtime.InteropServices.In()] ValreVo.IADPoint xyzPoint, out double uCoord, out double vCoord);
    [System.Runtime.InteropServices.DispId(16)]
    [System.ComponentModel.DescriptionAttribute("Returns the collection of dimensions associated with this sketch")]
    ValreVo.IADDimensions Dimensions { get; }
		/// <summary>
		/// Both corners come back through out parameters as 2D point objects; together they bound
		/// every figure in sketch coordinates, lower holding the minimum and upper the maximum on
		/// each axis.
		/// </summary>
		[System.Runtime.InteropServices.DispId(17)]
		[System.ComponentModel.DescriptionAttribute("Returns Range Box that denotes the max/min of a 2D box for this sketch")]
    void GetExtents(out ValreVo.IAD2DPoint ppLower, out ValreVo.IAD2DPoint ppUpper);
		/// <summary>
		/// Each of the first five flags switches one kind of check on or off, and bHealSketch asks
		/// for repair using dblHealingTolerance as the distance within which nearby geometry is
		/// treated as touching; the findings come back in one IAnalyzedSketchData object.
		/// </summary>
		[System.Runtime.InteropServices.DispId(18)]
		[System.ComponentModel.DescriptionAttribute("Returns Analyzed Sketch Data for this sketch.")]
    ValreVo.IAnalyzedSketchData Analyze([System.Runtime.InteropServices.In()] bool bDisjointEnds, [System.Runtime.InteropServices.In()] bool bOpenLoops, [System.Runtime.InteropServices.In()] bool bOverLaps, [System.Runtime.InteropServices.In()] bool bSelfIntersections, [System.Runtime.InteropServices.In()] bool bDegenerateFigures, [System.Runtime.InteropServices.In()] bool bHealSketch, [System.Runtime.InteropServices.In()] double dblHealingTolerance);
		/// <summary>
		/// The counterpart of MapFromWorldToSketch: u and v go in as plain doubles and a new 3D
		/// point object comes out, so a round trip through both methods should return close to the
		/// starting point.
		/// </summary>
		[System.Runtime.InteropServices.DispId(19)]
		[System.ComponentModel.DescriptionAttribute("Method to transform a point defined in the sketch\'s 2D local coordinate system into 3D world coordinate system.")]
		void MapFromSketchToWorld([System.Runtime.InteropServices.In()] double uCoord, [System.Runtime.InteropServices.In()] double vCoord, out ValreVo.IADPoint xyzPoint);
		/// <summary>
		/// The MarshalAs attribute with VT_UI1 makes the key a SAFEARRAY of unsigned bytes, the
		/// same marshaling that IADSession.BindKeyToItem uses for its pKey argument.
		/// </summary>
		[System.Runtime.InteropServices.DispId(20)]
		[System.ComponentModel.DescriptionAttribute("Gets the Persistent Key property of this sketch.")]
		System.Array Key { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_UI1)] get; }
		[System.Runtime.InteropServices.DispId(21)]
		[System.ComponentModel.DescriptionAttribute("Gets the suppression state of this sketch.")]
		bool IsSuppressed { get; }
    [System.Runtime.InteropServices.DispId(22)]
    [System.ComponentModel.DescriptionAttribute("Gets whether the sketch is active.")]
    bool IsActive { get; }
  }

  /// <summary>
  /// Extends IADPartFeature with shell-specific data. Its DispIds restart at 1, independent of the
  /// numbering inside the base interface.
  /// </summary>
  [System.Runtime.InteropServices.Guid("0E02476D-4E21-44d1-BB2C-3487AB2FF4EE")]
  [System.Runtime.InteropServices.ComVisible(true), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
  [System.ComponentModel.DescriptionAttribute("IADShellFeature interface")]
  public interface IADShellFeature : ValreVo.IADPartFeature
  {
    /// <summary>
    /// Returned as an IObjectCollector, the same generic container used for selections, so callers
    /// iterate it without a face-specific collection type.
    /// </summary>
    [System.Runtime.InteropServices.DispId(1)]
    [System.ComponentModel.DescriptionAttribute("Returns the faces selected for removal if available")]
    ValreVo.IObjectCollector RemovedFaces { get; }
    [System.Runtime.InteropServices.DispId(2)]
    [System.ComponentModel.DescriptionAttribute("Returns the faces with multiple thickness values")]
    ValreVo.IObjectCollector MultiThicknessFaces { get; }
    /// <summary>
    /// Returned as a parameter object rather than a raw number, so the thickness is read through
    /// IADParameter like other model parameters.
    /// </summary>
    [System.Runtime.InteropServices.DispId(3)]
    [System.ComponentModel.DescriptionAttribute("Returns the Standard thickness of this shell feature")]
    ValreVo.IADParameter StandardThickness { get; }
    /// <summary>
    /// Marshaled as a SAFEARRAY of VT_R8, which arrives in .NET as a System.Array of double values.
    /// </summary>
    [System.Runtime.InteropServices.DispId(4)]
    [System.ComponentModel.DescriptionAttribute("Returns the thicknesses of Multi-Thickness faces")]
    System.Array MultiThicknesses { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_R8)] get; }
    /// <summary>
    /// When false the shell is not outward; the property reports only the chosen direction, not a
    /// thickness.
    /// </summary>
    [System.Runtime.InteropServices.DispId(5)]
    [System.ComponentModel.DescriptionAttribute("Returns true if shell is outward")]
    bool IsShellOutward { get; }
  }

  /// <summary>
  /// An elliptical arc figure; it inherits type, owner sketch, reference and anchor flags from
  /// IADSketchFigure and adds the ellipse shape plus its bounding points.
  /// </summary>
  [System.ComponentModel.DescriptionAttribute("IADSketchEllipticArc interface")]
  [System.Runtime.InteropServices.Guid("CC1FD288-BDBD-41dc-A552-066A3E38B046")]
  [System.Runtime.InteropServices.ComVisible(true), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
  public interface IADSketchEllipticArc : ValreVo.IADSketchFigure
	{
    [System.Runtime.InteropServices.DispId(1)]
    [System.ComponentModel.DescriptionAttribute("Gets center point of Elliptical Arc")]
    ValreVo.IADSketchPoint Center { get; }
    /// <summary>
    /// Together with MinorMajorRatio this fixes the minor axis: a major axis of 10 and a ratio of
    /// 0.5 give a minor axis of 5.
    /// </summary>
    [System.Runtime.InteropServices.DispId(2)]
    [System.ComponentModel.DescriptionAttribute("Gets length of major axis")]
    double MajorAxis { get; }
    /// <summary>
    /// Storing a ratio instead of a second length means a ratio of 1 describes a circular shape and
    /// smaller values flatter ones.
    /// </summary>
    [System.Runtime.InteropServices.DispId(3)]
    [System.ComponentModel.DescriptionAttribute("Gets the ratio of minor axis ot the major axis")]
    double MinorMajorRatio { get; }
    /// <summary>
    /// Start and End are sketch point objects, so they can be shared with adjoining figures rather
    /// than held as bare coordinates.
    /// </summary>
    [System.Runtime.InteropServices.DispId(4)]
    [System.ComponentModel.DescriptionAttribute("Returns start point")]
    ValreVo.IADSketchPoint Start { get; }
    [System.Runtime.InteropServices.DispId(5)]
    [System.ComponentModel.DescriptionAttribute("Returns end point")]
    ValreVo.IADSketchPoint End { get; }
    /// <summary>
    /// Measured in radians, so a value of about 1.5708, that is pi over two, puts the major axis
    /// along the y direction.
    /// </summary>
    [System.Runtime.InteropServices.DispId(6)]
    [System.ComponentModel.DescriptionAttribute("Gets the angle in radians, made by major axis with x-axis")]
    double MajorAxisAngle { get; }
    /// <summary>
    /// Together with Start and End this picks which of the two possible arcs between the same
    /// points is meant.
    /// </summary>
    [System.Runtime.InteropServices.DispId(7)]
    [System.ComponentModel.DescriptionAttribute("Indicates whether the arc is drawn from the start point to end point using right-hand rule or not.")]
    bool IsRightHandRule { get; }
  }

  /// <summary>
  /// The common base for every sketch figure interface in this file; code can hold any figure
  /// through it and read FigureType to choose the specific interface to cast to.
  /// </summary>
  [System.Runtime.InteropServices.Guid("2686DBA4-A49C-4294-ABA5-5EA6F7003383")]
  [System.Runtime.InteropServices.ComVisible(true), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
  [System.ComponentModel.DescriptionAttribute("IADSketchFigure interface")]
  public interface IADSketchFigure
  {
    [System.Runtime.InteropServices.DispId(1)]
    [System.ComponentModel.DescriptionAttribute("Returns a pre-defined constant that identifies the type of this object")]
    ValreVo.ADObjectType Type { get; }
    /// <summary>
    /// The ADGeometryType value is what tells a caller whether to cast to the circle, circular arc,
    /// elliptical arc, ellipse or B-spline interface.
    /// </summary>
    [System.Runtime.InteropServices.DispId(2)]
    [System.ComponentModel.DescriptionAttribute("Returns the type of this sketch figure")]
    ValreVo.ADGeometryType FigureType { get; }
    [System.Runtime.InteropServices.DispId(3)]
    [System.ComponentModel.DescriptionAttribute("Returns the automation root")]
    ValreVo.IADRoot Root { get; }
    [System.Runtime.InteropServices.DispId(4)]
    [System.ComponentModel.DescriptionAttribute("Returns the sketch to which this figure belongs")]
    ValreVo.IADSketch Sketch { get; }
    /// <summary>
    /// Both this flag and IsAnchored are read-write, so they are the only figure settings a caller
    /// can change through this interface.
    /// </summary>
    [System.Runtime.InteropServices.DispId(5)]
    [System.ComponentModel.DescriptionAttribute("Sets/resets flag indicating if this figure is a reference figure")]
    bool IsReference { get; set; }
    [System.Runtime.InteropServices.DispId(6)]
    [System.ComponentModel.DescriptionAttribute("Sets/resets flag indicating if this figure is anchored")]
    bool IsAnchored { get; set; }
    /// <summary>
    /// Removes the figure from the sketch that Sketch returns; afterwards the figure no longer
    /// appears in that sketch's Figures collection.
    /// </summary>
    [System.Runtime.InteropServices.DispId(7)]
    [System.ComponentModel.DescriptionAttribute("Deletes current sketch figure")]
    void Delete();
    /// <summary>
    /// The value is read-only, so ownership by a shape can be inspected here but not changed.
    /// </summary>
    [System.Runtime.InteropServices.DispId(8)]
    [System.ComponentModel.DescriptionAttribute("Returns true if the sketch figure is owned by a shape")]
    bool IsOwned { get; }
		/// <summary>
		/// Returned as a string, so callers compare IDs by text rather than by object identity.
		/// </summary>
		[System.Runtime.InteropServices.DispId(9)]
		[System.ComponentModel.DescriptionAttribute("Gets the ID property of this sketch figure.")]
		string ID { get; }
  }

  /// <summary>
  /// A circular arc figure. Its DispIds run 1, 2 and then 5 to 8; IDispatch callers bind to these
  /// exact values, not to the order in which members appear.
  /// </summary>
  [System.Runtime.InteropServices.Guid("105281A4-8C1D-454a-80B7-31E1457ACBB6")]
  [System.Runtime.InteropServices.ComVisible(true), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
  [System.ComponentModel.DescriptionAttribute("IADSketchCircularArc interface")]
  public interface IADSketchCircularArc : ValreVo.IADSketchFigure
  {
    [System.Runtime.InteropServices.DispId(1)]
    [System.ComponentModel.DescriptionAttribute("Returns the Center of the arc")]
    ValreVo.IADSketchPoint Center { get; }
    /// <summary>
    /// With IncludedAngle this gives the arc length as radius times angle: radius 2 and an angle of
    /// pi give a length of about 6.28.
    /// </summary>
    [System.Runtime.InteropServices.DispId(2)]
    [System.ComponentModel.DescriptionAttribute("Returns the Radius of the arc")]
    double Radius { get; }
    [System.Runtime.InteropServices.DispId(5)]
    [System.ComponentModel.DescriptionAttribute("Returns the Start point of the arc")]
    ValreVo.IADSketchPoint Start { get; }
    [System.Runtime.InteropServices.DispId(6)]
    [System.ComponentModel.DescriptionAttribute("Returns the End point of the arc")]
    ValreVo.IADSketchPoint End { get; }
    /// <summary>
    /// In radians, so a full circle would be about 6.28 and a half circle about 3.14.
    /// </summary>
    [System.Runtime.InteropServices.DispId(7)]
    [System.ComponentModel.DescriptionAttribute("Returns the included angle in radians")]
    double IncludedAngle { get; }
    /// <summary>
    /// The same flag as on the elliptical arc: with Start and End it selects which way round the
    /// circle the arc runs.
    /// </summary>
    [System.Runtime.InteropServices.DispId(8)]
    [System.ComponentModel.DescriptionAttribute("Indicates whether the arc is drawn from the start point to end point using right-hand rule or not.")]
    bool IsRightHandRule { get; }
  }

  /// <summary>
  /// A full circle figure; unlike the arc interfaces it has no start or end points, only center and
  /// radius.
  /// </summary>
  [System.Runtime.InteropServices.Guid("9F2D35E0-7ACF-4027-89F2-FAF884AB0B39")]
  [System.Runtime.InteropServices.ComVisible(true), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
  [System.ComponentModel.DescriptionAttribute("IADSketchCircle interface")]
  public interface IADSketchCircle : ValreVo.IADSketchFigure
  {
    [System.Runtime.InteropServices.DispId(1)]
    [System.ComponentModel.DescriptionAttribute("Returns the Center of the circle")]
    ValreVo.IADSketchPoint Center { get; }
    [System.Runtime.InteropServices.DispId(2)]
    [System.ComponentModel.DescriptionAttribute("Returns the Radius of the circle")]
    double Radius { get; }
  }

  /// <summary>
  /// A B-spline figure whose shape is read in two steps: GetDefinition for its sizes and flags,
  /// then GetBsplineData for the numeric arrays.
  /// </summary>
  [System.Runtime.InteropServices.Guid("7D12D336-7092-43b2-AD7E-61D8E9ED7DE8")]
  [System.Runtime.InteropServices.ComVisible(true), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
  [System.ComponentModel.DescriptionAttribute("IADSketchBspline interface")]
  public interface IADSketchBspline : ValreVo.IADSketchFigure
  {
    /// <summary>
    /// Every result comes back as an out parameter; reading the counts here first tells a caller
    /// how large the arrays from GetBsplineData will be.
    /// </summary>
    [System.Runtime.InteropServices.DispId(1)]
    [System.ComponentModel.DescriptionAttribute("Get Bspline Definition")]
    void GetDefinition(out int pOrder, out int pNumCtlPoints, out int pNumKnots, out bool pIsRational, out bool pIsClosed, out bool pIsPeriodic);
    /// <summary>
    /// The three arrays are ref with both In and Out, so a caller passes array references in and
    /// receives arrays back; each is marshaled as a SAFEARRAY of VT_R8 doubles.
    /// </summary>
    [System.Runtime.InteropServices.DispId(2)]
    [System.ComponentModel.DescriptionAttribute("Get Bspline Data")]
    void GetBsplineData([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_R8)] ref System.Array pCtlPoints, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_R8)] ref System.Array pKnotVector, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_R8)] ref System.Array pWeights);
    /// <summary>
    /// Returned as a 2D point object in sketch coordinates, unlike the arcs, whose endpoints are
    /// sketch point objects.
    /// </summary>
    [System.Runtime.InteropServices.DispId(3)]
    [System.ComponentModel.DescriptionAttribute("Returns the start point of the BSpline sketch")]
    ValreVo.IAD2DPoint StartPoint { get; }
    [System.Runtime.InteropServices.DispId(4)]
    [System.ComponentModel.DescriptionAttribute("Returns the end point of the BSpline sketch")]
    ValreVo.IAD2DPoint EndPoint { get; }
  }

  /// <summary>
  /// A full ellipse figure, sharing the MajorAxis, MinorMajorRatio and MajorAxisAngle members of
  /// the elliptical arc but without start and end points.
  /// </summary>
  [System.Runtime.InteropServices.Guid("8000FD15-E7A5-4f81-A086-2D04F47F3DC0")]
  [System.Runtime.InteropServices.ComVisible(true), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
  [System.ComponentModel.DescriptionAttribute("IADSketchEllipse interface")]
  public interface IADSketchEllipse : ValreVo.IADSketchFigure
  {
    [System.Runtime.InteropServices.DispId(1)]
    [System.ComponentModel.DescriptionAttribute("Returns the Center of the ellipse")]
    ValreVo.IADSketchPoint Center { get; }
    [System.Runtime.InteropServices.DispId(2)]
    [System.ComponentModel.DescriptionAttribute("Gets length of major axis")]
    double MajorAxis { get; }
    /// <summary>
    /// The minor axis length is MajorAxis multiplied by this value: a major axis of 8 and a ratio
    /// of 0.25 give 2.
    /// </summary>
    [System.Runtime.InteropServices.DispId(3)]
    [System.ComponentModel.DescriptionAttribute("Gets the ratio of minor axis to the major axis")]
    double MinorMajorRatio { get; }
    [System.Runtime.InteropServices.DispId(4)]
    [System.ComponentModel.DescriptionAttribute("Gets the angle in radians, made by major axis with x-axis")]
    double MajorAxisAngle { get; }
  }

  /// <summary>
  /// An open document session. It is the hub for saving, closing, parameters, geometry creation,
  /// key lookup and the selection and highlighting state shown in the GUI.
  /// </summary>
  [System.Runtime.InteropServices.Guid("6AFF3B68-FA68-458a-BF05-FD5A5101F6EC")]
  [System.Runtime.InteropServices.ComVisible(true), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
  [System.ComponentModel.DescriptionAttribute("IADSession interface")]
  public interface IADSession
  {
    [System.Runtime.InteropServices.DispId(1)]
    [System.ComponentModel.DescriptionAttribute("Returns a pre-defined constant that identifies the type of this object")]
    ValreVo.ADObjectType Type { get; }
    [System.Runtime.InteropServices.DispId(2)]
    [System.ComponentModel.DescriptionAttribute("Returns this session\'s name")]
    string Name { get; }
    /// <summary>
    /// Lets callers branch between part, assembly and drawing sessions before casting to a more
    /// specific session interface.
    /// </summary>
    [System.Runtime.InteropServices.DispId(3)]
    [System.ComponentModel.DescriptionAttribute("Returns a pre-defined constant that identifies whether this session is a part or assembly or drawing session")]
    ValreVo.ADObjectSubType SessionType { get; }
    [System.Runtime.InteropServices.DispId(4)]
    [System.ComponentModel.DescriptionAttribute("Returns the automation root")]
    ValreVo.IADRoot Root { get; }
    /// <summary>
    /// pDestination is a by-reference VARIANT that can hold either a folder path string or a
    /// dispatch pointer to a repository folder; the In attribute means it is not marshaled back to
    /// the caller.
    /// </summary>
    [System.Runtime.InteropServices.DispId(5)]
    [System.ComponentModel.DescriptionAttribute("Saves the session creating a new item with the given name; the destination can be a windows folder-path string or a dispatch interface to a repository folder")]
    void SaveAs([System.Runtime.InteropServices.In()] ref object pDestination, [System.Runtime.InteropServices.In()] string itemName);
    /// <summary>
    /// Works only for sessions already saved once; the first save goes through SaveNew or SaveAs
    /// instead.
    /// </summary>
    [System.Runtime.InteropServices.DispId(6)]
    [System.ComponentModel.DescriptionAttribute("Saves modified session and sub-sessions, if any, to their original folder locations. Any sub-sessions that are being saved for the first time will get saved to this session’s folder location. Use SaveNew if this session is being saved for the first time")]
    void Save();
    /// <summary>
    /// C# callers may omit saveSession, in which case false is passed and the session closes
    /// without saving.
    /// </summary>
    [System.Runtime.InteropServices.DispId(7)]
    [System.ComponentModel.DescriptionAttribute("Closes the session and saves the modified session and sub-sessions, if any, to their original folder locations, if the saveSession flag is set to true. Use SaveNew or SaveAs if this session is being saved for the first time")]
    void Close([System.Runtime.InteropServices.In()] bool saveSession=false);
    [System.Runtime.InteropServices.DispId(8)]
    [System.ComponentModel.DescriptionAttribute("Returns the session\'s unique identifier")]
    string Identifier { get; }
    [System.Runtime.InteropServices.DispId(9)]
    [System.ComponentModel.DescriptionAttribute("Returns a collection of parameters for this session")]
    ValreVo.IADParameters Parameters { get; }
    [System.Runtime.InteropServices.DispId(10)]
    [System.ComponentModel.DescriptionAttribute("Returns the Geometry Factory.")]
    ValreVo.IADGeometryFactory GeometryFactory { get; }
    /// <summary>
    /// The key goes in as a byte SAFEARRAY and objectType tells the lookup what kind of element to
    /// resolve; the result is marshaled as a plain IDispatch, so the caller casts it to the
    /// interface it expects.
    /// </summary>
    [System.Runtime.InteropServices.DispId(11)]
    [System.ComponentModel.DescriptionAttribute("Given a Persistent Key, returns the corresponding Occurrence/Topology element")]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
    object BindKeyToItem([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=System.Runtime.InteropServices.VarEnum.VT_UI1)] ref System.Array pKey, [System.Runtime.InteropServices.In()] ValreVo.ADObjectType objectType);
    /// <summary>
    /// Reflects the GUI browser selection, so a session without a visible GUI has no meaningful
    /// selection here; IsGUIVisible reports that state.
    /// </summary>
    [System.Runtime.InteropServices.DispId(12)]
    [System.ComponentModel.DescriptionAttribute("Returns all selected entities in the session\'s browser as a collection of target proxies; applies only when session is being edited in GUI")]
    ValreVo.IObjectCollector SelectedObjects { get; }
    [System.Runtime.InteropServices.DispId(13)]
    [System.ComponentModel.DescriptionAttribute("Returns True if the GUI for this session is visible")]
    bool IsGUIVisible { get; }
    /// <summary>
    /// Combines Save and SaveAs behaviour: items saved before go back to their own folders and only
    /// first-time saves use pDestination.
    /// </summary>
    [System.Runtime.InteropServices.DispId(14)]
    [System.ComponentModel.DescriptionAttribute("Saves modified session and any sub-sessions, if any, to their original folder locations. The input pDestination (IADFolder or windows folder path string) is used if session and/or any of its sub-sessions are being saved for the first time")]
    void SaveNew([System.Runtime.InteropServices.In()] ref object pDestination);
    /// <summary>
    /// Marshaled as a raw IUnknown and typed as object, so the caller queries the returned COM
    /// object for the picture interface it needs.
    /// </summary>
    [System.Runtime.InteropServices.DispId(15)]
    [System.ComponentModel.DescriptionAttribute("Returns a OLE picture object containing the preview snapshot bitmap for the session")]
    object PreviewSnapshot { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)] get; }
    /// <summary>
    /// Replaces the current selection with the given entities; an empty collector or null clears
    /// it.
    /// </summary>
    [System.Runtime.InteropServices.DispId(16)]
    [System.ComponentModel.DescriptionAttribute("Selects all objects passed in pEntities. Supported object types are IADOccurrence, IADTargetProxy, IADAssemblyConstraint, IADSketch, IAD3DSketch and all topological and design geometry objects. To deselect pass an empty IObjectCollector or NULL.")]
    void Select([System.Runtime.InteropServices.In()] ValreVo.IObjectCollector pEntities);
    /// <summary>
    /// The target is marshaled as IDispatch so any supported model object can be passed, and the
    /// occurrence supplies its assembly context.
    /// </summary>
    [System.Runtime.InteropServices.DispId(17)]
    [System.ComponentModel.DescriptionAttribute("Creates a new TargetProxy for the given target and the occurrence")]
    ValreVo.IADTargetProxy NewTargetProxy([System.Runtime.InteropServices.In()] ValreVo.IADOccurrence poccurrence, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ptarget);
    /// <summary>
    /// Passing null removes the highlight rather than raising an error.
    /// </summary>
    [System.Runtime.InteropServices.DispId(18)]
    [System.ComponentModel.DescriptionAttribute("Highlights the object in the canvas. Supported object types are IADOccurrence, IADTargetProxy, IADAssemblyConstraint, IADSketch, IAD3DSketch and all topological objects and design geometry objects. To deselect pass a null value for pTarget.")]
    void Highlight([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object pTarget);
    /// <summary>
    /// Width and height are pixel counts given as ints; C# callers that omit the last two arguments
    /// get aspect ratio kept from the canvas and their own width and height used.
    /// </summary>
    [System.Runtime.InteropServices.DispId(19)]
    [System.ComponentModel.DescriptionAttribute("Saves the snapshot of the graphic canvas for current view in the session, at the given location and of the given size.")]
    void SaveCurrentViewSnapshot([System.Runtime.InteropServices.In()] string fullImagePath, [System.Runtime.InteropServices.In()] int width, [System.Runtime.InteropServices.In()] int height, [System.Runtime.InteropServices.In()] bool bUseCanvasAspectRatio=true, [System.Runtime.InteropServices.In()] bool bUseCanvasWidthAndHeight=false);
    /// <summary>
    /// The point parameter is ref with In and Out, so the caller passes a reference that comes back
    /// holding the last picked point alongside the returned collection.
    /// </summary>
    [System.Runtime.InteropServices.DispId(20)]
    [System.ComponentModel.DescriptionAttribute("Returns all selected entities in the session\'s browser as a collection of target proxies and last selected point; applies only when session is being edited in GUI")]
    ValreVo.IObjectCollector SelectedObjectsEx([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref ValreVo.IADPoint lastSelectedPoint);
    /// <summary>
    /// Takes a plain folder path string, unlike SaveAs and SaveNew, whose destination may also be a
    /// folder object.
    /// </summary>
    [System.Runtime.InteropServices.DispId(21)]
    [System.ComponentModel.DescriptionAttribute("Saves a copy of the session and all sub-sessions to the directory indicated by the destination parameter.")]
    void SaveAll([System.Runtime.InteropServices.In()] string destination);
  }

  /// <summary>
  /// A read-only collection of saved views, following the same collection pattern as IADSessions
  /// and IADShells: enumerator, default Item, Count and a second enumerator.
  /// </summary>
  [System.Runtime.InteropServices.Guid("033A1513-0507-45db-AD4C-B652B003215B")]
  [System.Runtime.InteropServices.ComVisible(true), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
  [System.ComponentModel.DescriptionAttribute("IADSavedViews interface")]
  public interface IADSavedViews
  {
    /// <summary>
    /// DispId -4 is the standard new-enum id, which is what lets foreach in .NET and For Each in
    /// script languages walk the collection.
    /// </summary>
    [System.Runtime.InteropServices.DispId(-4)]
    [System.ComponentModel.DescriptionAttribute("Returns an enumerator for the collection")]
    System.Collections.IEnumerator GetEnumerator();
    /// <summary>
    /// DispId 0 makes Item the default member, so late-bound callers can index the collection
    /// directly; the index is marshaled as a VARIANT so it can hold either a name or a number.
    /// </summary>
    [System.Runtime.InteropServices.DispId(0)]
    [System.ComponentModel.DescriptionAttribute("Given a view\'s name or index, returns the saved view")]
    ValreVo.IADSavedView Item([System.Runtime.InteropServices.In(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object index);
    [System.Runtime.InteropServices.DispId(1)]
    [System.ComponentModel.DescriptionAttribute("Gets count of saved views in this collection")]
    int Count { get; }
    /// <summary>
    /// A second enumeration route returning the DIEnum interface, for callers that cannot use the
    /// standard enumerator.
    /// </summary>
    [System.Runtime.InteropServices.DispId(2)]
    [System.ComponentModel.DescriptionAttribute("Returns an enumerator for the collection")]
    ValreVo.DIEnum Enum { get; }
  }

  /// <summary>
  /// Extends IADPartFeature with scale settings; which factor parameters hold values depends on
  /// IsUniformScaling.
  /// </summary>
  [System.Runtime.InteropServices.Guid("A03FE8A6-750D-4c1d-8818-D1EB0C41A657")]
  [System.Runtime.InteropServices.ComVisible(true), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
  [System.ComponentModel.DescriptionAttribute("IADScaleFeature interface")]
  public interface IADScaleFeature : ValreVo.IADPartFeature
  {
    /// <summary>
    /// When false the scale was taken about the origin, so the two cases are told apart by this
    /// single flag.
    /// </summary>
    [System.Runtime.InteropServices.DispId(1)]
    [System.ComponentModel.DescriptionAttribute("Returns if scaled about the centeroid. If false, it means that it was scaled about Origin")]
    bool ScaleAboutCenteroid { get; }
    [System.Runtime.InteropServices.DispId(2)]
    [System.ComponentModel.DescriptionAttribute("Returns whether Uniform Scaling was chosen or not")]
    bool IsUniformScaling { get; }
    /// <summary>
    /// Applies to uniform scaling; the X, Y and Z factor properties below carry the per-axis
    /// values, and each is present only when it exists for this feature.
    /// </summary>
    [System.Runtime.InteropServices.DispId(3)]
    [System.ComponentModel.DescriptionAttribute("Returns Parameter of UniformScaleFactor if it exists")]
    ValreVo.IADParameter UniformScaleFactor { get; }
    [System.Runtime.InteropServices.DispId(4)]
    [System.ComponentModel.DescriptionAttribute("Returns Parameter of UniformScaleFactorX if it exists")]
    ValreVo.IADParameter UniformScaleFactorX { get; }
    [System.Runtime.InteropServices.DispId(5)]
    [System.ComponentModel.DescriptionAttribute("Returns Parameter of UniformScaleFactorY if it exists")]
    ValreVo.IADParameter UniformScaleFactorY { get; }
    [System.Runtime.InteropServices.DispId(6)]
    [System.ComponentModel.DescriptionAttribute("Returns Parameter of UniformScaleFactorZ if it exists")]
    ValreVo.IADParameter UniformScaleFactorZ { get; }
  }

  /// <summary>
  /// The collection of open sessions, with the same enumerator, default Item, Count and Enum layout
  /// as the other collections in this file.
  /// </summary>
  [System.Runtime.InteropServices.Guid("A48FDDED-77AB-433f-9764-16EAF0B88FEE")]
  [System.Runtime.InteropServices.ComVisible(true), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
  [System.ComponentModel.DescriptionAttribute("IADSessions Interface")]
  public interface IADSessions
  {
    [System.Runtime.InteropServices.DispId(-4)]
    [System.ComponentModel.DescriptionAttribute("Returns an enumerator for the collection")]
    System.Collections.IEnumerator GetEnumerator();
    /// <summary>
    /// The index is an untyped object, so a caller can pass a number or a name; DispId 0 makes this
    /// the default member for late-bound indexing.
    /// </summary>
    [System.Runtime.InteropServices.DispId(0)]
    [System.ComponentModel.DescriptionAttribute("Given a numerical name or index, into the collection, returns the corresponding session")]
    ValreVo.IADSession Item(object index);
    [System.Runtime.InteropServices.DispId(1)]
    [System.ComponentModel.DescriptionAttribute("Returns the number of sessions in this collection")]
    int Count { get; }
    [System.Runtime.InteropServices.DispId(2)]
    [System.ComponentModel.DescriptionAttribute("Returns an enumerator for the collection")]
    ValreVo.DIEnum Enum { get; }
  }

  /// <summary>
  /// A shell in the body topology; it sits between a lump and its faces and edges, and links up to
  /// both its body and its owning part session.
  /// </summary>
  [System.Runtime.InteropServices.Guid("F2708AF0-50D4-4c90-B25F-E7B5AB65C2F3")]
  [System.Runtime.InteropServices.ComVisible(true), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
  [System.ComponentModel.DescriptionAttribute("IADShell interface")]
  public interface IADShell
  {
    [System.Runtime.InteropServices.DispId(1)]
    [System.ComponentModel.DescriptionAttribute("Returns a pre-defined constant that identifies the type of this object")]
    ValreVo.ADObjectType Type { get; }
    /// <summary>
    /// Lets code that handles many topology objects tell a shell apart without casting.
    /// </summary>
    [System.Runtime.InteropServices.DispId(2)]
    [System.ComponentModel.DescriptionAttribute("Returns a pre-defined constant that identifies the topology type of this object")]
    ValreVo.ADTopologyType TopologyType { get; }
    [System.Runtime.InteropServices.DispId(4)]
    [System.ComponentModel.DescriptionAttribute("Get the part session owning the body")]
    ValreVo.IADPartSession Part { get; }
    [System.Runtime.InteropServices.DispId(5)]
    [System.ComponentModel.DescriptionAttribute("Get owning body")]
    ValreVo.IADBody Body { get; }
    /// <summary>
    /// Faces and Edges return typed collections for this shell only, not for the whole body.
    /// </summary>
    [System.Runtime.InteropServices.DispId(6)]
    [System.ComponentModel.DescriptionAttribute("Get all Faces in a Shell")]
    ValreVo.IADFaces Faces { get; }
    [System.Runtime.InteropServices.DispId(7)]
    [System.ComponentModel.DescriptionAttribute("Get all Edges in a Shell")]
    ValreVo.IADEdges Edges { get; }
    [System.Runtime.InteropServices.DispId(8)]
    [System.ComponentModel.DescriptionAttribute("Get owning Lump")]
    ValreVo.IADLump Lump { get; }
  }

  /// <summary>
  /// A collection of shells that also records the part session it belongs to.
  /// </summary>
  [System.Runtime.InteropServices.Guid("1BD659D3-B286-48a3-9563-FD5476415345")]
  [System.Runtime.InteropServices.ComVisible(true), System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
  [System.ComponentModel.DescriptionAttribute("IADShells interface")]
  public interface IADShells
  {
    [System.Runtime.InteropServices.DispId(-4)]
    [System.ComponentModel.DescriptionAttribute("Returns an enumerator for the collection")]
    System.Collections.IEnumerator GetEnumerator();
    /// <summary>
    /// Unlike the session and saved-view collections, Item here accepts only an int, so shells
    /// cannot be looked up by name.
    /// </summary>
    [System.Runtime.InteropServices.DispId(0)]
    [System.ComponentModel.DescriptionAttribute("Given a numerical index into the collection, returns the corresponding Shell")]
    ValreVo.IADShell Item(int index);
    [System.Runtime.InteropServices.DispId(1)]
    [System.ComponentModel.DescriptionAttribute("Returns the number of Shells in this collection")]
    int Count { get; }
    [System.Runtime.InteropServices.DispId(2)]
    [System.ComponentModel.DescriptionAttribute("Returns an enumerator for the collection")]
    ValreVo.DIEnum Enum { get; }
    /// <summary>
    /// Gives the collection's owning part session directly, without first fetching a shell from it.
    /// </summary>
    [System.Runtime.InteropServices.DispId(3)]
    [System.ComponentModel.DescriptionAttribute("Returns the part session for the collection")]
    ValreVo.IADPartSession Session { get; }
  }
}
