/*
 * Keeps the equipment flags of one vehicle in memory and moves them to and from the
 * tblVehAccessories table, keyed by VehID. The 44 bool fields and two long ids sit behind plain
 * get/set properties, and four getters turn them into SELECT, UPDATE, INSERT and DELETE text. Each
 * execute method reads one of those getters, hands the text and the connection from a new csGlobal
 * to a new csData, runs one csData call, and copies a non-empty csData.ErrorReturn into this
 * instance. SelectVehAccessories and InsertVehAccessories also read csData.DataOut back into
 * DataOut and the properties, so VehID has to be set first and VehAccID is known only after one of
 * them succeeds.
 */
using System;

using PrilaNia;
using System.Data;

namespace CalvaLia
{
    /// <summary>
    /// This class holds one vehicle's optional equipment as flags. It builds SQL from the current
    /// field values at the moment each Return*SQL property is read, so set the properties before
    /// reading the SQL or calling an execute method.
    /// </summary>
    public class csVehAccessories
    {
        /// <summary>
        /// Starts empty. The four execute methods write into it only when the csData call they make
        /// hands back a non-empty ErrorReturn, so an empty value is the only success signal this
        /// class gives.
        /// </summary>
        private string sErrorReturn = "";
        /// <summary>
        /// Null until SelectVehAccessories or InsertVehAccessories gets past its error check and
        /// stores csData.DataOut here. Reading DataOut.Rows on a new instance before either call
        /// therefore throws NullReferenceException.
        /// </summary>
        private DataTable dtDataOut;
        /// <summary>
        /// Filled only by SelectVehAccessories from the VehAccID column, or by InsertVehAccessories
        /// from the table it gets back. No generated statement writes this value or filters on it,
        /// so setting it by hand changes none of the SQL.
        /// </summary>
        private long lVehAccID;
        /// <summary>
        /// Each generated statement embeds this value as plain digits through long-to-string
        /// concatenation. For example, VehID 42 gives "WHERE VehID = 42", and a negative id such as
        /// -3 gives "WHERE VehID = -3".
        /// </summary>
        private long lVehID;
        /// <summary>
        /// From here through bWireWheels the 44 flags are ordinary bool fields, so they start as
        /// false. A new instance that only has VehID set therefore inserts a row with every flag
        /// False.
        /// </summary>
        private bool bABS;
        /// <summary>
        /// AirBag, DualAirBags, RearAirBags and SideAirBag are four separate fields and four
        /// separate columns. The code never derives one from another, so setting DualAirBags leaves
        /// AirBag as it was.
        /// </summary>
        private bool bAirBag;
        private bool bAirConditioning;
        private bool bAlloyWheels;
        private bool bAMRadio;
        private bool bAMFMStereo;
        /// <summary>
        /// AntiLockBrakes is stored apart from bABS, and the two go to the different columns
        /// AntiLockBrakes and ABSBrakes. Nothing here keeps the two flags equal.
        /// </summary>
        private bool bAntiLockBrakes;
        private bool bCassette;
        private bool bCDChanger;
        private bool bClothSeats;
        private bool bCompactDisc;
        private bool bConvertible;
        private bool bCruiseControl;
        private bool bDaytimeRunningLights;
        private bool bDualAirBags;
        private bool bDualPowerSeats;
        private bool bIntegratedPhone;
        private bool bKeylessRemote;
        private bool bLeather;
        private bool bLimitedSlip;
        /// <summary>
        /// Moonroof and Sunroof, like TiltSteering and TiltWheel further down, are independent
        /// flags with their own columns. No code ties either pair together.
        /// </summary>
        private bool bMoonroof;
        private bool bPaddedVinylTop;
        private bool bPowerBrakes;
        private bool bPowerLocks;
        private bool bPowerSeat;
        private bool bPowerSteering;
        private bool bPowerWindows;
        private bool bPremiumSound;
        private bool bPremiumWheels;
        private bool bRearAirBags;
        private bool bRearDefroster;
        private bool bRearSpoiler;
        private bool bRoofRack;
        private bool bSideAirBag;
        private bool bStyledWheels;
        private bool bSunroof;
        private bool bTiltSteering;
        private bool bTiltWheel;
        private bool bTintedGlass;
        private bool bTowingPkg;
        private bool bTractionControl;
        private bool bTTop;
        private bool bTurbo;
        private bool bWireWheels;

        /// <summary>
        /// Returns the same DataTable object that the execute methods stored, not a copy, so
        /// changes a caller makes to its rows are seen through this property too. A value set here
        /// is replaced only when a select or insert succeeds.
        /// </summary>
        public DataTable DataOut
        {
            get
            {
                return dtDataOut;
            }
            set
            {
                dtDataOut = value;
            }
        }

        /// <summary>
        /// The public setter is the only way to put this back to "" on an existing instance,
        /// because none of the execute methods clears it before running.
        /// </summary>
        public String ErrorReturn
        {
            get
            {
                return sErrorReturn;
            }
            set
            {
                sErrorReturn = value;
            }
        }

        #region Property procedures for Vehicle Accessories

        /// <summary>
        /// After a successful select this holds the key of the first matching row. After a
        /// successful insert it holds column 0 of the last row of the returned table.
        /// </summary>
        public long VehAccID
        {
            get
            {
                return lVehAccID;
            }
            set
            {
                lVehAccID = value;
            }
        }

        /// <summary>
        /// This value chooses the rows that all four statements read, change or remove.
        /// SelectVehAccessories writes it again from the row it loads, and that gives the same
        /// number because the row was found by this filter.
        /// </summary>
        public long VehID
        {
            get
            {
                return lVehID;
            }
            set
            {
                lVehID = value;
            }
        }

        /// <summary>
        /// The property is named ABS, but it is read from and written to the ABSBrakes column.
        /// </summary>
        public bool ABS
        {
            get
            {
                return bABS;
            }
            set
            {
                bABS = value;
            }
        }

        public bool AirBag
        {
            get
            {
                return bAirBag;
            }
            set
            {
                bAirBag = value;
            }
        }

        public bool AirConditioning
        {
            get
            {
                return bAirConditioning;
            }
            set
            {
                bAirConditioning = value;
            }
        }

        public bool AlloyWheels
        {
            get
            {
                return bAlloyWheels;
            }
            set
            {
                bAlloyWheels = value;
            }
        }

        public bool AMRadio
        {
            get
            {
                return bAMRadio;
            }
            set
            {
                bAMRadio = value;
            }
        }

        public bool AMFMStereo
        {
            get
            {
                return bAMFMStereo;
            }
            set
            {
                bAMFMStereo = value;
            }
        }

        /// <summary>
        /// Separate from the ABS property, even though both describe brakes. Each one loads from
        /// and saves to its own column.
        /// </summary>
        public bool AntiLockBrakes
        {
            get
            {
                return bAntiLockBrakes;
            }
            set
            {
                bAntiLockBrakes = value;
            }
        }

        public bool Cassette
        {
            get
            {
                return bCassette;
            }
            set
            {
                bCassette = value;
            }
        }

        public bool CDChanger
        {
            get
            {
                return bCDChanger;
            }
            set
            {
                bCDChanger = value;
            }
        }

        public bool ClothSeats
        {
            get
            {
                return bClothSeats;
            }
            set
            {
                bClothSeats = value;
            }
        }

        public bool CompactDisc
        {
            get
            {
                return bCompactDisc;
            }
            set
            {
                bCompactDisc = value;
            }
        }

        public bool Convertible
        {
            get
            {
                return bConvertible;
            }
            set
            {
                bConvertible = value;
            }
        }

        public bool CruiseControl
        {
            get
            {
                return bCruiseControl;
            }
            set
            {
                bCruiseControl = value;
            }
        }

        public bool DaytimeRunningLights
        {
            get
            {
                return bDaytimeRunningLights;
            }
            set
            {
                bDaytimeRunningLights = value;
            }
        }

        /// <summary>
        /// Independent of AirBag: loading a row with DualAirBags True does not change AirBag, which
        /// takes the value of its own column.
        /// </summary>
        public bool DualAirBags
        {
            get
            {
                return bDualAirBags;
            }
            set
            {
                bDualAirBags = value;
            }
        }

        public bool DualPowerSeats
        {
            get
            {
                return bDualPowerSeats;
            }
            set
            {
                bDualPowerSeats = value;
            }
        }

        public bool IntegratedPhone
        {
            get
            {
                return bIntegratedPhone;
            }
            set
            {
                bIntegratedPhone = value;
            }
        }

        public bool KeylessRemote
        {
            get
            {
                return bKeylessRemote;
            }
            set
            {
                bKeylessRemote = value;
            }
        }

        public bool Leather
        {
            get
            {
                return bLeather;
            }
            set
            {
                bLeather = value;
            }
        }

        public bool LimitedSlip
        {
            get
            {
                return bLimitedSlip;
            }
            set
            {
                bLimitedSlip = value;
            }
        }

        public bool Moonroof
        {
            get
            {
                return bMoonroof;
            }
            set
            {
                bMoonroof = value;
            }
        }

        public bool PaddedVinylTop
        {
            get
            {
                return bPaddedVinylTop;
            }
            set
            {
                bPaddedVinylTop = value;
            }
        }

        public bool PowerBrakes
        {
            get
            {
                return bPowerBrakes;
            }
            set
            {
                bPowerBrakes = value;
            }
        }

        public bool PowerLocks
        {
            get
            {
                return bPowerLocks;
            }
            set
            {
                bPowerLocks = value;
            }
        }

        public bool PowerSeat
        {
            get
            {
                return bPowerSeat;
            }
            set
            {
                bPowerSeat = value;
            }
        }

        public bool PowerSteering
        {
            get
            {
                return bPowerSteering;
            }
            set
            {
                bPowerSteering = value;
            }
        }

        public bool PowerWindows
        {
            get
            {
                return bPowerWindows;
            }
            set
            {
                bPowerWindows = value;
            }
        }

        public bool PremiumSound
        {
            get
            {
                return bPremiumSound;
            }
            set
            {
                bPremiumSound = value;
            }
        }

        public bool PremiumWheels
        {
            get
            {
                return bPremiumWheels;
            }
            set
            {
                bPremiumWheels = value;
            }
        }

        public bool RearAirBags
        {
            get
            {
                return bRearAirBags;
            }
            set
            {
                bRearAirBags = value;
            }
        }

        public bool RearDefroster
        {
            get
            {
                return bRearDefroster;
            }
            set
            {
                bRearDefroster = value;
            }
        }

        public bool RearSpoiler
        {
            get
            {
                return bRearSpoiler;
            }
            set
            {
                bRearSpoiler = value;
            }
        }

        public bool RoofRack
        {
            get
            {
                return bRoofRack;
            }
            set
            {
                bRoofRack = value;
            }
        }

        public bool SideAirBag
        {
            get
            {
                return bSideAirBag;
            }
            set
            {
                bSideAirBag = value;
            }
        }

        public bool StyledWheels
        {
            get
            {
                return bStyledWheels;
            }
            set
            {
                bStyledWheels = value;
            }
        }

        public bool Sunroof
        {
            get
            {
                return bSunroof;
            }
            set
            {
                bSunroof = value;
            }
        }

        /// <summary>
        /// TiltSteering and TiltWheel below are two distinct flags with two distinct columns. The
        /// update and insert write both of them every time.
        /// </summary>
        public bool TiltSteering
        {
            get
            {
                return bTiltSteering;
            }
            set
            {
                bTiltSteering = value;
            }
        }

        public bool TiltWheel
        {
            get
            {
                return bTiltWheel;
            }
            set
            {
                bTiltWheel = value;
            }
        }

        public bool TintedGlass
        {
            get
            {
                return bTintedGlass;
            }
            set
            {
                bTintedGlass = value;
            }
        }

        public bool TowingPkg
        {
            get
            {
                return bTowingPkg;
            }
            set
            {
                bTowingPkg = value;
            }
        }

        public bool TractionControl
        {
            get
            {
                return bTractionControl;
            }
            set
            {
                bTractionControl = value;
            }
        }

        /// <summary>
        /// Mapped to the TTop column under the same name in all four statements.
        /// </summary>
        public bool TTop
        {
            get
            {
                return bTTop;
            }
            set
            {
                bTTop = value;
            }
        }

        public bool Turbo
        {
            get
            {
                return bTurbo;
            }
            set
            {
                bTurbo = value;
            }
        }

        public bool WireWheels
        {
            get
            {
                return bWireWheels;
            }
            set
            {
                bWireWheels = value;
            }
        }

        #endregion

        #region Query Strings for Vehicle Accessories

        /// <summary>
        /// Each read concatenates a new string from the fields, so two reads taken before and after
        /// VehID changes give different WHERE clauses. Every fragment ends in a space, which keeps
        /// tokens apart, for example "SELECT VehAccID ,VehID ,ABSBrakes ...". The 46 names selected
        /// here must match the names that SelectVehAccessories looks up on the DataRow, because
        /// looking up a missing column name throws ArgumentException.
        /// </summary>
        public String ReturnSelectVehAccessoriesSQL
        {
            get
            {
                String strSQL = "";
                strSQL += "SELECT ";
                strSQL += "VehAccID ";
                strSQL += ",VehID ";
                strSQL += ",ABSBrakes ";
                strSQL += ",AirBag ";
                strSQL += ",AirConditioning ";
                strSQL += ",AlloyWheels ";
                strSQL += ",AMRadio ";
                strSQL += ",AMFMStereo ";
                strSQL += ",AntiLockBrakes ";
                strSQL += ",Cassette ";
                strSQL += ",CDChanger ";
                strSQL += ",ClothSeats ";
                strSQL += ",CompactDisc ";
                strSQL += ",Convertible ";
                strSQL += ",CruiseControl ";
                strSQL += ",DaytimeRunningLights ";
                strSQL += ",DualAirBags ";
                strSQL += ",DualPowerSeats ";
                strSQL += ",IntegratedPhone ";
                strSQL += ",KeylessRemote ";
                strSQL += ",Leather ";
                strSQL += ",LimitedSlip ";
                strSQL += ",Moonroof ";
                strSQL += ",PaddedVinylTop ";
                strSQL += ",PowerBrakes ";
                strSQL += ",PowerLocks ";
                strSQL += ",PowerSeat ";
                strSQL += ",PowerSteering ";
                strSQL += ",PowerWindows ";
                strSQL += ",PremiumSound ";
                strSQL += ",PremiumWheels ";
                strSQL += ",RearAirBags ";
                strSQL += ",RearDefroster ";
                strSQL += ",RearSpoiler ";
                strSQL += ",RoofRack ";
                strSQL += ",SideAirBag ";
                strSQL += ",StyledWheels ";
                strSQL += ",Sunroof ";
                strSQL += ",TiltSteering ";
                strSQL += ",TiltWheel ";
                strSQL += ",TintedGlass ";
                strSQL += ",TowingPkg ";
                strSQL += ",TractionControl ";
                strSQL += ",TTop ";
                strSQL += ",Turbo ";
                strSQL += ",WireWheels ";
                // The trailing space lets the WHERE fragment that follows join directly, giving
                // "FROM tblVehAccessories WHERE VehID = 42".
                strSQL += "FROM tblVehAccessories ";
                // lVehID defaults to 0 until VehID is set. With that default, the select, update
                // and delete all target VehID 0.
                strSQL += "WHERE VehID = " + this.lVehID;
                return strSQL;
            }
        }

        /// <summary>
        /// Traced with VehID 7 and only ABS set: "Update tblVehAccessories Set  VehID = 7,
        /// ABSBrakes = True, AirBag = False, ... , WireWheels = False WHERE VehID = 7". Every one
        /// of the 44 flags is always written, so a flag cannot be left out of the update.
        /// </summary>
        public String ReturnUpdateVehAccessoriesSQL
        {
            get
            {
                String strSQL = "";
                strSQL += "Update ";
                strSQL += "tblVehAccessories ";
                strSQL += "Set ";
                // VehID is set to its own value, because the WHERE clause uses the same field. The
                // statement changes the flags and never moves a record to another vehicle.
                strSQL += " VehID = " + this.lVehID;
                // Concatenating a bool writes the .NET text True or False into the statement. The
                // database must accept those words as boolean literals. This holds for every flag
                // in this string and in the insert string.
                strSQL += ", ABSBrakes = " + this.bABS;
                strSQL += ", AirBag = " + this.bAirBag;
                strSQL += ", AirConditioning = " + this.bAirConditioning;
                strSQL += ", AlloyWheels = " + this.bAlloyWheels;
                strSQL += ", AMRadio = " + this.bAMRadio;
                strSQL += ", AMFMStereo = " + this.bAMFMStereo;
                strSQL += ", AntiLockBrakes = " + this.bAntiLockBrakes;
                strSQL += ", Cassette = " + this.bCassette;
                strSQL += ", CDChanger = " + this.bCDChanger;
                strSQL += ", ClothSeats = " + this.bClothSeats;
                strSQL += ", CompactDisc = " + this.bCompactDisc;
                strSQL += ", Convertible = " + this.bConvertible;
                strSQL += ", CruiseControl = " + this.bCruiseControl;
                strSQL += ", DaytimeRunningLights = " + this.bDaytimeRunningLights;
                strSQL += ", DualAirBags = " + this.bDualAirBags;
                strSQL += ", DualPowerSeats = " + this.bDualPowerSeats;
                strSQL += ", IntegratedPhone = " + this.bIntegratedPhone;
                strSQL += ", KeylessRemote = " + this.bKeylessRemote;
                strSQL += ", Leather = " + this.bLeather;
                strSQL += ", LimitedSlip = " + this.bLimitedSlip;
                strSQL += ", Moonroof = " + this.bMoonroof;
                strSQL += ", PaddedVinylTop = " + this.bPaddedVinylTop;
                strSQL += ", PowerBrakes = " + this.bPowerBrakes;
                strSQL += ", PowerLocks = " + this.bPowerLocks;
                strSQL += ", PowerSeat = " + this.bPowerSeat;
                strSQL += ", PowerSteering = " + this.bPowerSteering;
                strSQL += ", PowerWindows = " + this.bPowerWindows;
                strSQL += ", PremiumSound = " + this.bPremiumSound;
                strSQL += ", PremiumWheels = " + this.bPremiumWheels;
                strSQL += ", RearAirBags = " + this.bRearAirBags;
                strSQL += ", RearDefroster = " + this.bRearDefroster;
                strSQL += ", RearSpoiler = " + this.bRearSpoiler;
                strSQL += ", RoofRack = " + this.bRoofRack;
                strSQL += ", SideAirBag = " + this.bSideAirBag;
                strSQL += ", StyledWheels = " + this.bStyledWheels;
                strSQL += ", Sunroof = " + this.bSunroof;
                strSQL += ", TiltSteering = " + this.bTiltSteering;
                strSQL += ", TiltWheel = " + this.bTiltWheel;
                strSQL += ", TintedGlass = " + this.bTintedGlass;
                strSQL += ", TowingPkg = " + this.bTowingPkg;
                strSQL += ", TractionControl = " + this.bTractionControl;
                strSQL += ", TTop = " + this.bTTop;
                strSQL += ", Turbo = " + this.bTurbo;
                // Each assignment above ends on its value with no space after it, which is why the
                // WHERE fragment below starts with a space. Without it the text would run together
                // as "WireWheels = FalseWHERE".
                strSQL += ", WireWheels = " + this.bWireWheels;
                // The filter is VehID, not VehAccID. Every row belonging to the vehicle gets the
                // same flags. If no row exists, nothing is changed and no error is reported, so
                // callers must insert first.
                strSQL += " WHERE VehID = " + this.lVehID;
                return strSQL;
            }
        }

        /// <summary>
        /// Traced with VehID 7 and nothing else set, the text is "Insert Into tblVehAccessories (
        /// VehID ,ABSBrakes ... ,WireWheels )  Values ( 7, False, False, ... ) ". Reading this
        /// getter has no side effects; the row is created only when InsertVehAccessories runs the
        /// text.
        /// </summary>
        public String ReturnInsertVehAccessoriesSQL
        {
            get
            {
                String strSQL = "";
                strSQL += "Insert Into ";
                strSQL += "tblVehAccessories ";
                // VehAccID is left out of the column list, so its value comes from the database.
                // The columns here and the values below must stay in the same order and count, 45
                // each: VehID followed by 44 flags.
                strSQL += "( ";
                strSQL += "VehID ";
                strSQL += ",ABSBrakes ";
                strSQL += ",AirBag ";
                strSQL += ",AirConditioning ";
                strSQL += ",AlloyWheels ";
                strSQL += ",AMRadio ";
                strSQL += ",AMFMStereo ";
                strSQL += ",AntiLockBrakes ";
                strSQL += ",Cassette ";
                strSQL += ",CDChanger ";
                strSQL += ",ClothSeats ";
                strSQL += ",CompactDisc ";
                strSQL += ",Convertible ";
                strSQL += ",CruiseControl ";
                strSQL += ",DaytimeRunningLights ";
                strSQL += ",DualAirBags ";
                strSQL += ",DualPowerSeats ";
                strSQL += ",IntegratedPhone ";
                strSQL += ",KeylessRemote ";
                strSQL += ",Leather ";
                strSQL += ",LimitedSlip ";
                strSQL += ",Moonroof ";
                strSQL += ",PaddedVinylTop ";
                strSQL += ",PowerBrakes ";
                strSQL += ",PowerLocks ";
                strSQL += ",PowerSeat ";
                strSQL += ",PowerSteering ";
                strSQL += ",PowerWindows ";
                strSQL += ",PremiumSound ";
                strSQL += ",PremiumWheels ";
                strSQL += ",RearAirBags ";
                strSQL += ",RearDefroster ";
                strSQL += ",RearSpoiler ";
                strSQL += ",RoofRack ";
                strSQL += ",SideAirBag ";
                strSQL += ",StyledWheels ";
                strSQL += ",Sunroof ";
                strSQL += ",TiltSteering ";
                strSQL += ",TiltWheel ";
                strSQL += ",TintedGlass ";
                strSQL += ",TowingPkg ";
                strSQL += ",TractionControl ";
                strSQL += ",TTop ";
                strSQL += ",Turbo ";
                strSQL += ",WireWheels ";
                // Closes the column list. The next fragments open the value list that pairs with
                // it.
                strSQL += ")  ";
                strSQL += "Values ";
                strSQL += "( ";
                // The first value pairs with VehID. Inserting or removing a flag on only one side
                // shifts every later value into the wrong column.
                strSQL += this.lVehID;
                strSQL += ", " + this.bABS;
                strSQL += ", " + this.bAirBag;
                strSQL += ", " + this.bAirConditioning;
                strSQL += ", " + this.bAlloyWheels;
                strSQL += ", " + this.bAMRadio;
                strSQL += ", " + this.bAMFMStereo;
                strSQL += ", " + this.bAntiLockBrakes;
                strSQL += ", " + this.bCassette;
                strSQL += ", " + this.bCDChanger;
                strSQL += ", " + this.bClothSeats;
                strSQL += ", " + this.bCompactDisc;
                strSQL += ", " + this.bConvertible;
                strSQL += ", " + this.bCruiseControl;
                strSQL += ", " + this.bDaytimeRunningLights;
                strSQL += ", " + this.bDualAirBags;
                strSQL += ", " + this.bDualPowerSeats;
                strSQL += ", " + this.bIntegratedPhone;
                strSQL += ", " + this.bKeylessRemote;
                strSQL += ", " + this.bLeather;
                strSQL += ", " + this.bLimitedSlip;
                strSQL += ", " + this.bMoonroof;
                strSQL += ", " + this.bPaddedVinylTop;
                strSQL += ", " + this.bPowerBrakes;
                strSQL += ", " + this.bPowerLocks;
                strSQL += ", " + this.bPowerSeat;
                strSQL += ", " + this.bPowerSteering;
                strSQL += ", " + this.bPowerWindows;
                strSQL += ", " + this.bPremiumSound;
                strSQL += ", " + this.bPremiumWheels;
                strSQL += ", " + this.bRearAirBags;
                strSQL += ", " + this.bRearDefroster;
                strSQL += ", " + this.bRearSpoiler;
                strSQL += ", " + this.bRoofRack;
                strSQL += ", " + this.bSideAirBag;
                strSQL += ", " + this.bStyledWheels;
                strSQL += ", " + this.bSunroof;
                strSQL += ", " + this.bTiltSteering;
                strSQL += ", " + this.bTiltWheel;
                strSQL += ", " + this.bTintedGlass;
                strSQL += ", " + this.bTowingPkg;
                strSQL += ", " + this.bTractionControl;
                strSQL += ", " + this.bTTop;
                strSQL += ", " + this.bTurbo;
                strSQL += ", " + this.bWireWheels;
                // Closes the value list. This is the only text InsertVehAccessories sends, and the
                // new key comes back through csData.DataOut, not through this string.
                strSQL += ") ";
                return strSQL;
            }
        }

        /// <summary>
        /// Traced with VehID 7, this gives "Delete FROM tblVehAccessories WHERE VehID = 7". No flag
        /// field is part of the text.
        /// </summary>
        public String ReturnDeleteVehAccessoriesSQL
        {
            get
            {
                String strSQL = "";
                strSQL += "Delete ";
                strSQL += "FROM tblVehAccessories ";
                // This removes every accessories row for the vehicle, not only the one matching
                // VehAccID. The VehAccID property is not reset afterwards.
                strSQL += "WHERE VehID = " + this.lVehID;
                return strSQL;
            }
        }

        #endregion

        #region Execute Methods for Vehicle Accessories

        /// <summary>
        /// This loads the accessories row for VehID into the properties. VehID must be set before
        /// the call.
        /// </summary>
        public void SelectVehAccessories()
        {
            // The statement is built once, here, from the VehID current at the moment of the call.
            // The fields that the load changes later in this method do not alter it.
            String strSQL = ReturnSelectVehAccessoriesSQL;
            // A new csGlobal is created on every call, and only its Conn is used, as the
            // connection handed to csData.
            csGlobal Globals = new csGlobal();
            // Each call gets its own csData. Apart from the fields of this instance, nothing
            // carries from one call to the next.
            csData VehAccessoriesData = new csData();
            // Stays null unless the returned table has at least one row.
            DataRow rowVehAccessoriesData = null;

            // The connection and the SQL are both assigned before FillDataTableVistaDB runs, and
            // the result is then read from the same csData through ErrorReturn and DataOut.
            VehAccessoriesData.ConnVistaDB = Globals.Conn;
            VehAccessoriesData.SQL = strSQL;
            VehAccessoriesData.FillDataTableVistaDB();

            // On a failed query, ErrorReturn is copied here, as in update, insert and
            // delete. The failure leaves the properties untouched, and dtDataOut keeps its
            // previous table.
            if (VehAccessoriesData.ErrorReturn == "")
            {
                // Stores a reference to the table that csData returned, so DataOut shows exactly
                // the rows the select produced, including their raw column values.
                dtDataOut = VehAccessoriesData.DataOut;

                // With no row for this VehID, every property keeps its current value and
                // ErrorReturn stays empty. A caller cannot tell "no record" from "record loaded"
                // except through DataOut.Rows.Count.
                if (dtDataOut.Rows.Count != 0)
                {
                    // Only the first row is read. The select is keyed by VehID, not VehAccID, so
                    // the code expects at most one accessories row per vehicle.
                    rowVehAccessoriesData = dtDataOut.Rows[0];
                    // A null column converts to an empty string through ToString. Such a column is
                    // skipped, so the property keeps its earlier value instead of being reset to
                    // false. Reusing one instance for a second vehicle can therefore carry over
                    // flags from the first.
                    if (rowVehAccessoriesData["VehAccID"].ToString() != "")
                    {
                        // Convert.ToInt64 parses the text of the cell, so "15" becomes 15. Text
                        // that is not a whole number throws FormatException, and a value outside
                        // the long range throws OverflowException.
                        this.VehAccID = Convert.ToInt64(rowVehAccessoriesData["VehAccID"].ToString());
                    }
                    if (rowVehAccessoriesData["VehID"].ToString() != "")
                    {
                        // This is the value that was just used as the filter, so this assignment
                        // does not move the instance to another vehicle.
                        this.VehID = Convert.ToInt64(rowVehAccessoriesData["VehID"].ToString());
                    }
                    // The database column is ABSBrakes, while the property and field are ABS. Keep
                    // this mapping in step in the select, insert and update strings.
                    if (rowVehAccessoriesData["ABSBrakes"].ToString() != "")
                    {
                        // Convert.ToBoolean on a string accepts only "True" or "False" in any
                        // case, with surrounding spaces allowed. Any other text, such as "1",
                        // throws FormatException. Nothing in this method catches it, so the
                        // exception reaches the caller and the remaining properties stay unset.
                        this.ABS = Convert.ToBoolean(rowVehAccessoriesData["ABSBrakes"].ToString());
                    }
                    if (rowVehAccessoriesData["AirBag"].ToString() != "")
                    {
                        // Each flag follows the same pattern as ABSBrakes: test the text of the
                        // cell for emptiness, then convert it with Convert.ToBoolean. The
                        // properties are filled in the order of the select list.
                        this.AirBag = Convert.ToBoolean(rowVehAccessoriesData["AirBag"].ToString());
                    }
                    if (rowVehAccessoriesData["AirConditioning"].ToString() != "")
                    {
                        this.AirConditioning = Convert.ToBoolean(rowVehAccessoriesData["AirConditioning"].ToString());
                    }
                    if (rowVehAccessoriesData["AlloyWheels"].ToString() != "")
                    {
                        this.AlloyWheels = Convert.ToBoolean(rowVehAccessoriesData["AlloyWheels"].ToString());
                    }
                    if (rowVehAccessoriesData["AMRadio"].ToString() != "")
                    {
                        this.AMRadio = Convert.ToBoolean(rowVehAccessoriesData["AMRadio"].ToString());
                    }
                    if (rowVehAccessoriesData["AMFMStereo"].ToString() != "")
                    {
                        this.AMFMStereo = Convert.ToBoolean(rowVehAccessoriesData["AMFMStereo"].ToString());
                    }
                    if (rowVehAccessoriesData["AntiLockBrakes"].ToString() != "")
                    {
                        this.AntiLockBrakes = Convert.ToBoolean(rowVehAccessoriesData["AntiLockBrakes"].ToString());
                    }
                    if (rowVehAccessoriesData["Cassette"].ToString() != "")
                    {
                        this.Cassette = Convert.ToBoolean(rowVehAccessoriesData["Cassette"].ToString());
                    }
                    if (rowVehAccessoriesData["CDChanger"].ToString() != "")
                    {
                        this.CDChanger = Convert.ToBoolean(rowVehAccessoriesData["CDChanger"].ToString());
                    }
                    if (rowVehAccessoriesData["ClothSeats"].ToString() != "")
                    {
                        this.ClothSeats = Convert.ToBoolean(rowVehAccessoriesData["ClothSeats"].ToString());
                    }
                    if (rowVehAccessoriesData["CompactDisc"].ToString() != "")
                    {
                        this.CompactDisc = Convert.ToBoolean(rowVehAccessoriesData["CompactDisc"].ToString());
                    }
                    if (rowVehAccessoriesData["Convertible"].ToString() != "")
                    {
                        this.Convertible = Convert.ToBoolean(rowVehAccessoriesData["Convertible"].ToString());
                    }
                    if (rowVehAccessoriesData["CruiseControl"].ToString() != "")
                    {
                        this.CruiseControl = Convert.ToBoolean(rowVehAccessoriesData["CruiseControl"].ToString());
                    }
                    if (rowVehAccessoriesData["DaytimeRunningLights"].ToString() != "")
                    {
                        this.DaytimeRunningLights = Convert.ToBoolean(rowVehAccessoriesData["DaytimeRunningLights"].ToString());
                    }
                    if (rowVehAccessoriesData["DualAirBags"].ToString() != "")
                    {
                        this.DualAirBags = Convert.ToBoolean(rowVehAccessoriesData["DualAirBags"].ToString());
                    }
                    if (rowVehAccessoriesData["DualPowerSeats"].ToString() != "")
                    {
                        this.DualPowerSeats = Convert.ToBoolean(rowVehAccessoriesData["DualPowerSeats"].ToString());
                    }
                    if (rowVehAccessoriesData["IntegratedPhone"].ToString() != "")
                    {
                        this.IntegratedPhone = Convert.ToBoolean(rowVehAccessoriesData["IntegratedPhone"].ToString());
                    }
                    if (rowVehAccessoriesData["KeylessRemote"].ToString() != "")
                    {
                        this.KeylessRemote = Convert.ToBoolean(rowVehAccessoriesData["KeylessRemote"].ToString());
                    }
                    if (rowVehAccessoriesData["Leather"].ToString() != "")
                    {
                        this.Leather = Convert.ToBoolean(rowVehAccessoriesData["Leather"].ToString());
                    }
                    if (rowVehAccessoriesData["LimitedSlip"].ToString() != "")
                    {
                        this.LimitedSlip = Convert.ToBoolean(rowVehAccessoriesData["LimitedSlip"].ToString());
                    }
                    if (rowVehAccessoriesData["Moonroof"].ToString() != "")
                    {
                        this.Moonroof = Convert.ToBoolean(rowVehAccessoriesData["Moonroof"].ToString());
                    }
                    if (rowVehAccessoriesData["PaddedVinylTop"].ToString() != "")
                    {
                        this.PaddedVinylTop = Convert.ToBoolean(rowVehAccessoriesData["PaddedVinylTop"].ToString());
                    }
                    if (rowVehAccessoriesData["PowerBrakes"].ToString() != "")
                    {
                        this.PowerBrakes = Convert.ToBoolean(rowVehAccessoriesData["PowerBrakes"].ToString());
                    }
                    if (rowVehAccessoriesData["PowerLocks"].ToString() != "")
                    {
                        this.PowerLocks = Convert.ToBoolean(rowVehAccessoriesData["PowerLocks"].ToString());
                    }
                    if (rowVehAccessoriesData["PowerSeat"].ToString() != "")
                    {
                        this.PowerSeat = Convert.ToBoolean(rowVehAccessoriesData["PowerSeat"].ToString());
                    }
                    if (rowVehAccessoriesData["PowerSteering"].ToString() != "")
                    {
                        this.PowerSteering = Convert.ToBoolean(rowVehAccessoriesData["PowerSteering"].ToString());
                    }
                    if (rowVehAccessoriesData["PowerWindows"].ToString() != "")
                    {
                        this.PowerWindows = Convert.ToBoolean(rowVehAccessoriesData["PowerWindows"].ToString());
                    }
                    if (rowVehAccessoriesData["PremiumSound"].ToString() != "")
                    {
                        this.PremiumSound = Convert.ToBoolean(rowVehAccessoriesData["PremiumSound"].ToString());
                    }
                    if (rowVehAccessoriesData["PremiumWheels"].ToString() != "")
                    {
                        this.PremiumWheels = Convert.ToBoolean(rowVehAccessoriesData["PremiumWheels"].ToString());
                    }
                    if (rowVehAccessoriesData["RearAirBags"].ToString() != "")
                    {
                        this.RearAirBags = Convert.ToBoolean(rowVehAccessoriesData["RearAirBags"].ToString());
                    }
                    if (rowVehAccessoriesData["RearDefroster"].ToString() != "")
                    {
                        this.RearDefroster = Convert.ToBoolean(rowVehAccessoriesData["RearDefroster"].ToString());
                    }
                    if (rowVehAccessoriesData["RearSpoiler"].ToString() != "")
                    {
                        this.RearSpoiler = Convert.ToBoolean(rowVehAccessoriesData["RearSpoiler"].ToString());
                    }
                    if (rowVehAccessoriesData["RoofRack"].ToString() != "")
                    {
                        this.RoofRack = Convert.ToBoolean(rowVehAccessoriesData["RoofRack"].ToString());
                    }
                    if (rowVehAccessoriesData["SideAirBag"].ToString() != "")
                    {
                        this.SideAirBag = Convert.ToBoolean(rowVehAccessoriesData["SideAirBag"].ToString());
                    }
                    if (rowVehAccessoriesData["StyledWheels"].ToString() != "")
                    {
                        this.StyledWheels = Convert.ToBoolean(rowVehAccessoriesData["StyledWheels"].ToString());
                    }
                    if (rowVehAccessoriesData["Sunroof"].ToString() != "")
                    {
                        this.Sunroof = Convert.ToBoolean(rowVehAccessoriesData["Sunroof"].ToString());
                    }
                    if (rowVehAccessoriesData["TiltSteering"].ToString() != "")
                    {
                        this.TiltSteering = Convert.ToBoolean(rowVehAccessoriesData["TiltSteering"].ToString());
                    }
                    if (rowVehAccessoriesData["TiltWheel"].ToString() != "")
                    {
                        this.TiltWheel = Convert.ToBoolean(rowVehAccessoriesData["TiltWheel"].ToString());
                    }
                    if (rowVehAccessoriesData["TintedGlass"].ToString() != "")
                    {
                        this.TintedGlass = Convert.ToBoolean(rowVehAccessoriesData["TintedGlass"].ToString());
                    }
                    if (rowVehAccessoriesData["TowingPkg"].ToString() != "")
                    {
                        this.TowingPkg = Convert.ToBoolean(rowVehAccessoriesData["TowingPkg"].ToString());
                    }
                    if (rowVehAccessoriesData["TractionControl"].ToString() != "")
                    {
                        this.TractionControl = Convert.ToBoolean(rowVehAccessoriesData["TractionControl"].ToString());
                    }
                    if (rowVehAccessoriesData["TTop"].ToString() != "")
                    {
                        this.TTop = Convert.ToBoolean(rowVehAccessoriesData["TTop"].ToString());
                    }
                    if (rowVehAccessoriesData["Turbo"].ToString() != "")
                    {
                        this.Turbo = Convert.ToBoolean(rowVehAccessoriesData["Turbo"].ToString());
                    }
                    if (rowVehAccessoriesData["WireWheels"].ToString() != "")
                    {
                        // Last of the 44 flags. After this, every property whose column held a
                        // value reflects the stored row.
                        this.WireWheels = Convert.ToBoolean(rowVehAccessoriesData["WireWheels"].ToString());
                    }
                }
            }
            else
            {
                // No exception is raised on this path. A failed select is visible only through
                // ErrorReturn, and the flags keep whatever values they had before the call.
                this.ErrorReturn = VehAccessoriesData.ErrorReturn;
            }
            // Only the local reference is cleared here. Nothing else is done with the csData
            // object.
            VehAccessoriesData = null;
        }

        /// <summary>
        /// This writes the current property values over the stored record for VehID. Call
        /// SelectVehAccessories first, or set every flag, because unset flags are written as False.
        /// </summary>
        public void UpdateVehAccessories()
        {
            // The SQL is captured here, so changing a property after this line does not affect the
            // statement that runs.
            String strSQL = ReturnUpdateVehAccessoriesSQL;
            csGlobal Globals = new csGlobal();
            csData VehAccessoriesData = new csData();
            VehAccessoriesData.ConnVistaDB = Globals.Conn;
            VehAccessoriesData.SQL = strSQL;
            // Unlike the select and insert, this path never reads csData.DataOut, so the number of
            // rows changed is not reported back.
            VehAccessoriesData.UpdateDataVistaDB();

            // ErrorReturn is only ever set, never cleared. Once an instance has failed, later
            // successful calls still report the old message. Clear it, or use a new instance,
            // before checking it again.
            if (VehAccessoriesData.ErrorReturn != "")
            {
                // Nothing is thrown when the update fails. The caller has to compare ErrorReturn
                // with "" to notice.
                this.ErrorReturn = VehAccessoriesData.ErrorReturn;
            }
            VehAccessoriesData = null;
        }

        /// <summary>
        /// This adds a new accessories row for VehID and, when it succeeds, stores the generated
        /// key in VehAccID. It does not check whether the vehicle already has a row, so calling it
        /// twice creates two rows.
        /// </summary>
        public void InsertVehAccessories()
        {
            // Built from VehID and the 44 flags as they stand at the call. VehAccID is not part of
            // the statement, whatever it holds.
            String strSQL = ReturnInsertVehAccessoriesSQL;
            csGlobal Globals = new csGlobal();
            csData VehAccessoriesData = new csData();
            // Set only when the returned table has rows, and then it points at the last one.
            DataRow rowVehAccessoriesData = null;

            VehAccessoriesData.ConnVistaDB = Globals.Conn;
            VehAccessoriesData.SQL = strSQL;
            // The same csData object later supplies both the error text and the table from which
            // the new key is read.
            VehAccessoriesData.InsertDataVistaDB();

            if (VehAccessoriesData.ErrorReturn != "")
            {
                // When the insert fails, dtDataOut and VehAccID are left as they were, so a
                // VehAccID read after a failure can belong to an earlier record.
                this.ErrorReturn = VehAccessoriesData.ErrorReturn;
            }
            else
            {
                //Gets last Vehicle Accessories ID
                dtDataOut = VehAccessoriesData.DataOut;
                // The new VehAccID is taken from column 0 of the last row that InsertDataVistaDB
                // leaves in DataOut. If that table is empty, VehAccID keeps its old value.
                if (dtDataOut.Rows.Count != 0)
                {
                    // The index is Rows.Count minus one, so a table of 3 rows gives index 2, and a
                    // table of one row gives index 0.
                    rowVehAccessoriesData = dtDataOut.Rows[dtDataOut.Rows.Count-1];
                    // Convert.ToInt64 throws if that cell is null or non-numeric. This method does
                    // not catch the exception.
                    this.VehAccID = Convert.ToInt64 (rowVehAccessoriesData[0].ToString());
                }
            }
            VehAccessoriesData = null;
        }

        /// <summary>
        /// Removes the stored accessories for VehID but leaves every property as it was. Calling
        /// InsertVehAccessories afterwards writes the same flags again as a new row with a new key.
        /// </summary>
        public void DeleteVehAccessories()
        {
            // The statement holds only VehID, so the flags on this instance have no effect on
            // which rows are deleted.
            String strSQL = ReturnDeleteVehAccessoriesSQL;
            csGlobal Globals = new csGlobal();
            csData VehAccessoriesData = new csData();
            VehAccessoriesData.ConnVistaDB = Globals.Conn;
            VehAccessoriesData.SQL = strSQL;
            // The delete goes through UpdateDataVistaDB because that call runs a statement that
            // returns no rows. A missing row is not an error.
            VehAccessoriesData.UpdateDataVistaDB();

            // Like the update, a failed delete throws nothing, and only a non-empty ErrorReturn
            // shows that it failed.
            if (VehAccessoriesData.ErrorReturn != "")
            {
                ErrorReturn = VehAccessoriesData.ErrorReturn;
            }
            // Only the local reference is cleared. DataOut still holds the table from the last
            // select or insert, because delete never touches it.
            VehAccessoriesData = null;
        }

        #endregion
    }
}
