// Service enums (VALREVEX.Service.Enums), written from their callers in 002, the client, the VB
// library and 009. Names that several generations of the code spell differently are aliases of
// one value where the callers use them for the same thing.
using System;

namespace VALREVEX.Service.Enums
{
	/// <summary>Activity log action; cast from CH7Activity.Action and passed to LogActivity as uint.</summary>
	public enum ActionType : uint
	{
		Startup = 0,
		Login = 1,
		Configuration = 2,
		Discovery = 3,
		Erase = 4,
		UnitReset = 5,
		UserConfig = 6,
		OptionChanged = 7,
		OperatorAlert = 8,
		FRAViewOpened = 9,
	}

	/// <summary>Operational state of an entity (unknown, disabled, enabled, testing); ordered so that
	/// the states at or above Up count as working.</summary>
	public enum EntityOperState
	{
		unknown = 1,
		disabled = 2,
		Disabled = disabled,
		down = disabled,
		normal = 3,
		Up = normal,
		up = normal,
		Operational = normal,
		testing = 4,
	}

	/// <summary>Alarm status bits of an entity.</summary>
	[Flags]
	public enum EntityAlarmStatus
	{
		invalidAlarmStatus = -1,
		noAlarm = 0,
		underRepair = 1,
		critical = 2,
		major = 4,
		minor = 8,
		warning = 16,
		indeterminate = 32,
		yellow = 64,
	}

	/// <summary>The combined operational and alarm status an icon table is indexed by (7 values).</summary>
	public enum OperationalAlarmStatus
	{
		Unknown = 0,
		NoUnit = 1,
		Normal = 2,
		Yellow = 3,
		Alarm = 4,
		Testing = 5,
		Down = 6,
	}

	/// <summary>Fibre data format of the system (rows 0-6 of the unit lookup) and of an optic unit.</summary>
	public enum FibreFormats
	{
		Invalid = -1,
		SDH = 0,
		Sdh = SDH,
		SdhLegacy = 1,
		SONET = 2,
		Sonet = SONET,
		SONETNaturalLength = 3,
		SdhLong = 4,
		TS1 = 5,
		TS0 = 6,
		NotApplicable = 7,
		FF_OC3_STM1 = 8,
		FF_OC12_STM4 = 9,
		sdh4 = FF_OC12_STM4,
		FF_OC48_STM16 = 10,
		sdh16 = FF_OC48_STM16,
		FF_OC192_STM64 = 11,
		OPTIC_FORMAT_NES = 12,
		OPTIC_FORMAT_SNE = 13,
		OPTIC_FORMAT_XBR = 14,
	}

	/// <summary>Network (path) type, packed into bits 28 and up of a node ID. OptionsForm packs
	/// SONET as 2, T1MX as 3 and any other network as 1.</summary>
	public enum PathType
	{
		Local = 0,
		Legacy = 1,
		SonetSdh = 2,
		SonetPath = SonetSdh,
		PATHTYPE_FIBRE = SonetSdh,
		T1Path = 3,
		PATHTYPE_PROTXTUBLAR = T1Path,
		RoadStream = 4,
		NodePath = RoadStream,
		TL1 = 5,
		IEEE = 6,
	}

	/// <summary>Type of a unit port, from the index of its vendor type OID.</summary>
	public enum PortType
	{
		Unknown = 0,
		HI = 1,
		ToHI = 2,
		HO = 3,
		LO = 4,
		Low = LO,
		ToLO = 5,
		Gbe = 6,
		VC2x34_10100BaseLXsmf = 7,
		VC2x34_10100BaseSXmmf = 8,
	}

	/// <summary>Session level, ordered by privilege (SessionDlg compares with &lt;). H7, Remote and
	/// Program are requested levels that need an administrator.</summary>
	public enum SessionType
	{
		None = 0,
		ViewOnly = 1,
		PowerUser = 2,
		Admin = 3,
		H7 = Admin,
		Remote = Admin,
		Program = Admin,
	}

	public enum NodeAlarmTypes
	{
		None = 0,
		Warning = 1,
		MinorError = 2,
		MajorError = 3,
		SevereError = 4,
		BothError = 5,
		ConfigError = 6,
		EquipReplaced = 7,
	}

	/// <summary>2-bit side alarm field of a node status.</summary>
	public enum NodeSideAlarmTypes
	{
		None = 0,
		LOS = 1,
		Fail = 2,
	}

	/// <summary>3-bit timing field of a node status.</summary>
	public enum TimingTypes
	{
		Internal = 0,
		Line = 1,
		External = 2,
		Holdover = 3,
	}

	/// <summary>Image indices of the tree icons.</summary>
	public enum TreeNodeImages
	{
		GreenQuestion, NoUnit, Red, Yellow, RedBlue, Black, Gray, Circle, YellowCircle, OrangeCircle, GrayCircle,
		BlackCircle, RingRedRedLine, YellowRedLine, OrangeRedLine, GrayRedLine, BlackRedLine, RedBlueRedBlueLine,
		YellowBlueLine, BlueVert, BlackRedBlueLine, GreenCircle, Silver, Network, NetworkYellow, RedBlueBigX, Red2,
		Yellow2, RedGraySunderlands, RedBlack, RedYellow, Red3, Orange, OrangeBlack, YellowBlack, GraySunderlandsRed3,
		GraySunderlandsBlack, GraySunderlands, GrayBlack, Black3, BlackYellow, BlackGraySunderlands, Black2
	}

	/// <summary>Datapoint value type, cast from IH7Datapoint.Type.</summary>
	public enum DatapointTypes
	{
		TEXT = 0,
		EDITTEXT = 1,
		dtUInt = 2,
		dtStatus = 3,
	}

	/// <summary>Status of a datapoint value, cast from IH7Datapoint.ValueStatus. Each unit family's
	/// controls name their own statuses; the names stay distinct.</summary>
	public enum DatapointValueStatus
	{
		valrevexStatusNoStatus = 0,
		None = valrevexStatusNoStatus,
		valrevexStatusSet,
		valrevexStatusAlarm,
		valrevexStatusBad,
		valrevexStatusDisabled,
		valrevexStatusForce,
		valrevexStatusStartingUp,
		Alarm, Fault, Warning, Configuring, Critical, Informational, Severe, Unknown,
		Unprocessed_NotOK, Processed_NotOK, Processed_OK, PendingCommand, Transient_In, Transient_Out,
		InAlarm, Caution, Advice, Inhibit, Descrepancy, Standby,
		Ok, Minor, Major, Ignore, Unused, Unreliable, Status, Simulated, Override, Notice, NotReady, Normal,
		Maintenance, Locked, Local, Good, Exercising, CpuFail, CondFail, CommFail, Bad,
	}

	public enum DiscoveryState
	{
		Queued = 0,
		Running = 1,
		Done = 2,
		Failed = 3,
		Stopped = 4,
	}

	public enum ModemConnectStatus
	{
		Disconnected = 0,
		Connecting = 1,
		Connected = 2,
		Disconnecting = 3,
	}

	public enum PortErrorType
	{
		None = 0,
		OpenFailed = 1,
		NoAnswer = 2,
		Busy = 3,
		NoCarrier = 4,
	}

	public enum PathSide
	{
		Left = 0,
		Right = 1,
	}

	public enum UnitBaseCodeTypes
	{
		Unknown = 0,
		OC192 = 86412,
		OC192B = 86413,
		SDH12d1 = 86420,
		N12G2 = 86430,
		N10D10 = 86434,
		A100G = 86486,
	}

	public enum UnitModelIdTypes
	{
		Gbe16_SFP = 1,
		Gbe16_RoHS = 2,
		Gbe16_S1100 = 3,
		SDH8d1 = 4,
		SDH12d1 = 5,
		SDH12g1 = 6,
	}

	public enum UnitSideTypes
	{
		LeftSide = 0,
		RightSide = 1,
		/// <summary>A unit of the node as a whole (its service unit).</summary>
		NoSide = 2,
	}

	public enum ScopeType
	{
		Network = 0,
		Ring = 1,
		Node = 2,
		Unit = 3,
	}

	public enum NodalRangeType
	{
		Invalid = 0,
		Network = 1,
		Rings = 2,
		Ring = 3,
		RingNodes = 4,
		Nodes = 5,
		Node = 6,
	}

	public enum CSSULoginProgress
	{
		NotLoggedIn = 0,
		LoggingIn = 1,
		LoggedIn = 2,
	}

	/// <summary>First index after vnEntPhysicalType of a virtual entity's vendor type OID.</summary>
	public enum vnEntPhysicalTypes : uint
	{
		root = 1,
		Root = root,
		craft = 2,
		local = 3,
		network = 4,
		group = 5,
		node = 6,
		path = 7,
		port = 8,
	}

	public enum vnEntPhysicalGroupSubtypes : uint
	{
		ring = 1,
		group = 2,
	}

	public enum vnEntPhysicalNodeSubtypes : uint
	{
		node = 1,
		jpax = 2,
	}
}
