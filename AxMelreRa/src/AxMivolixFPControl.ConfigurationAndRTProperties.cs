/*
 * Exposes configuration and status values of the hosted ActiveX control as .NET properties on an
 * AxHost-derived Windows Forms control, each one forwarding to the object held in the ocx field.
 * Every accessor first checks that ocx is not null and otherwise throws
 * AxHost.InvalidActiveXStateException, which names the property and whether a get or a set was
 * attempted, so these members work only while ocx is assigned. Nothing is cached or converted
 * here, and each read goes to ocx again. Every property whose name starts with Last is get-only,
 * while callingProcessName, FramePrefix and ExtendedLicenseRT also have setters that hand the
 * value straight to ocx. All of them carry a DispId and are hidden from designer serialization.
 */
using System;
using System.Runtime.InteropServices;
using System.ComponentModel;
using System.Drawing.Design;
using System.Windows.Forms.Design;
using System.Security.Permissions;
using System.Windows.Forms;

namespace AxMelreRa
{
    public partial class AxMivolixFPControl : AxHost
    {
        #region Properties

        /// <summary>
        /// DispId records the dispatch identifier for this member. In this file the identifiers
        /// fall by one per property in declaration order, from this value down to 1745034178 on
        /// LastNaturaTXSymbol, and only ExtendedLicenseRT and LastRTFirmwareUpdateResult sit
        /// outside that run, so a new property needs a number distinct from all of these.
        /// </summary>
        [DispId(1745034231)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string callingProcessName
        {
            get
            {
                // Reading before ocx is assigned would otherwise fail with a bare
                // NullReferenceException. This check replaces that with an exception that carries
                // the property name and the PropertyGet kind.
                if (this.ocx == null)
                    throw new AxHost.InvalidActiveXStateException("callingProcessName", AxHost.ActiveXInvokeKind.PropertyGet);
                // Each read asks ocx again because no copy is kept in this class, so two reads in
                // a row return whatever ocx holds at each moment.
                return ocx.callingProcessName;
            }
            set
            {
                // The setter repeats the guard with PropertySet, so the exception tells a failed
                // write apart from a failed read of the same property.
                if (this.ocx == null)
                    throw new AxHost.InvalidActiveXStateException("callingProcessName", AxHost.ActiveXInvokeKind.PropertySet);
                // value goes to ocx unchanged, including null or an empty string, so any rejection
                // or normalisation is up to ocx.
                ocx.callingProcessName = value;
            }
        }
        [DispId(1745034230)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short LastIntelligentCategory
        {
            get
            {
                // The guard runs before ocx is touched on every read. Removing it would turn a
                // read made before ocx is assigned into a NullReferenceException that names no
                // property.
                if (this.ocx == null)
                {
                    // The first argument is the property name written as a literal, not taken from
                    // the member, so renaming the property means editing this string to keep the
                    // exception accurate.
                    throw new AxHost.InvalidActiveXStateException("LastIntelligentCategory", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The short comes back exactly as ocx returns it, with no range check or mapping
                // here.
                return ocx.LastIntelligentCategory;
            }
        }
        [DispId(1745034229)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short LastIntelligentIndex
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastIntelligentIndex", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Reading this and LastIntelligentCategory are two separate calls, so the pair is
                // not taken as one snapshot. If ocx changes between them, the two values can come
                // from different states.
                return ocx.LastIntelligentIndex;
            }
        }
        [DispId(1745034228)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastIntelligentParameterValue
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastIntelligentParameterValue", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastIntelligentParameterValue;
            }
        }
        [DispId(1745034227)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastWebServerUserID
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastWebServerUserID", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastWebServerUserID;
            }
        }
        [DispId(1745034226)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastWebServerPassword
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastWebServerPassword", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastWebServerPassword;
            }
        }
        [DispId(1745034225)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastWebServerSSLEnabled
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastWebServerSSLEnabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastWebServerSSLEnabled;
            }
        }
        [DispId(1745034224)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastWebSocketEnabled
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastWebSocketEnabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastWebSocketEnabled;
            }
        }
        [DispId(1745034223)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool LastPHPEnabled
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastPHPEnabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastPHPEnabled;
            }
        }
        [DispId(1745034222)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual MelreRa.enum_EPS_PHP_SCRIPT_TYPE LastPHPScriptType
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastPHPScriptType", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The enum value passes through with no cast and no check against the defined
                // members.
                return ocx.LastPHPScriptType;
            }
        }
        [DispId(1745034221)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastPHPScriptName
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastPHPScriptName", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastPHPScriptName;
            }
        }
        [DispId(1745034220)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool LastSambaEnabled
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastSambaEnabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastSambaEnabled;
            }
        }
        [DispId(1745034219)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool LastUSBPenDriveEnabled
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastUSBPenDriveEnabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastUSBPenDriveEnabled;
            }
        }
        [DispId(1745034218)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual MelreRa.enum_EPS_GRAPHIC_FILE_MODE LastGraphicFileMode
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastGraphicFileMode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastGraphicFileMode;
            }
        }
        [DispId(1745034217)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short LastLogoIndex
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastLogoIndex", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastLogoIndex;
            }
        }
        [DispId(1745034216)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastGraphicParametersAll
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastGraphicParametersAll", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastGraphicParametersAll;
            }
        }
        [DispId(1745034215)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool LastFPMateUpdateEnabled
        {
            // Bool pass-through. The name in the exception message must match this property, as in
            // every other guard.
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastFPMateUpdateEnabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastFPMateUpdateEnabled;
            }
        }
        [DispId(1745034214)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool LastWebApplicationEnabled
        {
            // Another get-only bool read straight from ocx.
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastWebApplicationEnabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastWebApplicationEnabled;
            }
        }
        [DispId(1745034213)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool LastBackgroundProgramEnabled
        {
            // Bool flag. Its related script name is a separate string property read with its own
            // call.
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastBackgroundProgramEnabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastBackgroundProgramEnabled;
            }
        }
        [DispId(1745034212)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastBackgroundProgramScriptName
        {
            // String paired by name with LastBackgroundProgramEnabled, but nothing here ties the
            // two together or checks one against the other.
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastBackgroundProgramScriptName", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastBackgroundProgramScriptName;
            }
        }
        [DispId(1745034211)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool LastReceiptJSONEnabled
        {
            // Bool pass-through with the standard guard.
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastReceiptJSONEnabled", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastReceiptJSONEnabled;
            }
        }
        [DispId(1745034210)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastDDNProgramName
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastDDNProgramName", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastDDNProgramName;
            }
        }
        [DispId(1745034209)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short LastDDNPrefix
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastDDNPrefix", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastDDNPrefix;
            }
        }
        [DispId(1745034208)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short LastDDNSuffix
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastDDNSuffix", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastDDNSuffix;
            }
        }
        [DispId(1745034207)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastDDNOptions
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastDDNOptions", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastDDNOptions;
            }
        }
        [DispId(1745034206)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastRTDeviceType
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastRTDeviceType", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastRTDeviceType;
            }
        }
        [DispId(1745034205)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short LastRTMainState
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastRTMainState", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastRTMainState;
            }
        }
        [DispId(1745034204)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short LastRTSubState
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastRTSubState", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastRTSubState;
            }
        }
        [DispId(1745034203)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool LastRTDayOpened
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastRTDayOpened", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastRTDayOpened;
            }
        }
        [DispId(1745034202)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool LastRTNonWorkingPeriod
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastRTNonWorkingPeriod", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastRTNonWorkingPeriod;
            }
        }
        [DispId(1745034201)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short LastRTNumberOfCurrentFiles
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastRTNumberOfCurrentFiles", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastRTNumberOfCurrentFiles;
            }
        }
        [DispId(1745034200)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short LastRTNumberOfOldFiles
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastRTNumberOfOldFiles", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastRTNumberOfOldFiles;
            }
        }
        [DispId(1745034199)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short LastRTNumberOfRejectedFiles
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastRTNumberOfRejectedFiles", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastRTNumberOfRejectedFiles;
            }
        }
        [DispId(1745034198)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual DateTime LastRTDateDeviceCertificateExpiration
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastRTDateDeviceCertificateExpiration", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastRTDateDeviceCertificateExpiration;
            }
        }
        [DispId(1745034197)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual DateTime LastRTDateCAAECertificateExpiration
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastRTDateCAAECertificateExpiration", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastRTDateCAAECertificateExpiration;
            }
        }
        [DispId(1745034196)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short LastRTFirmwareBuildNumber
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastRTFirmwareBuildNumber", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastRTFirmwareBuildNumber;
            }
        }
        [DispId(1745034195)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short LastRTSDFileSystemVersionNumber
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastRTSDFileSystemVersionNumber", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastRTSDFileSystemVersionNumber;
            }
        }
        [DispId(1745034194)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short LastRTTrainingDemoSimulationMode
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastRTTrainingDemoSimulationMode", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastRTTrainingDemoSimulationMode;
            }
        }
        [DispId(1745034193)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastSpare
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastSpare", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastSpare;
            }
        }
        [DispId(1745034192)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string FramePrefix
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("FramePrefix", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.FramePrefix;
            }
            // The setter's guard uses PropertySet, matching the one on callingProcessName.
            set
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("FramePrefix", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Stored into ocx with no check here on length, content or null.
                ocx.FramePrefix = value;
            }
        }
        [DispId(1745034191)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool LastVentilazione
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastVentilazione", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastVentilazione;
            }
        }
        [DispId(1745034190)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual float LastAliquota1
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastAliquota1", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastAliquota1;
            }
        }
        [DispId(1745034189)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual float LastAliquota2
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastAliquota2", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastAliquota2;
            }
        }
        [DispId(1745034188)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual float LastAliquota3
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastAliquota3", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastAliquota3;
            }
        }
        [DispId(1745034187)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual float LastAliquota4
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastAliquota4", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastAliquota4;
            }
        }
        [DispId(1745034186)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual float LastAliquota5
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastAliquota5", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastAliquota5;
            }
        }
        [DispId(1745034185)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual float LastAliquota6
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastAliquota6", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastAliquota6;
            }
        }
        [DispId(1745034184)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual float LastAliquota7
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastAliquota7", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastAliquota7;
            }
        }
        [DispId(1745034183)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual float LastAliquota8
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastAliquota8", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastAliquota8;
            }
        }
        [DispId(1745034182)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual float LastAliquota9
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastAliquota9", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastAliquota9;
            }
        }
        [DispId(1745034181)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short LastNumNatura
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastNumNatura", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastNumNatura;
            }
        }
        [DispId(1745034180)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastNaturaPrintSymbol
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastNaturaPrintSymbol", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastNaturaPrintSymbol;
            }
        }
        [DispId(1745034179)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastNaturaDesc
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastNaturaDesc", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastNaturaDesc;
            }
        }
        [DispId(1745034178)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastNaturaTXSymbol
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastNaturaTXSymbol", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.LastNaturaTXSymbol;
            }
        }
        /// <summary>
        /// This DispId lies outside the consecutive run used above, so the identifiers are not a
        /// continuous range across the whole file.
        /// </summary>
        [DispId(1745034980)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string ExtendedLicenseRT
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ExtendedLicenseRT", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return ocx.ExtendedLicenseRT;
            }
            set
            {
                // The guard in the setter reports PropertySet, so failures here are told apart
                // from failed reads of the same property.
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("ExtendedLicenseRT", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // value is handed to ocx without inspection, and this class keeps no copy of it.
                ocx.ExtendedLicenseRT = value;
            }
        }

        /// <summary>
        /// Another identifier outside the main run, higher than ExtendedLicenseRT's.
        /// </summary>
        [DispId(1745035148)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LastRTFirmwareUpdateResult
        {
            get
            {
                if (this.ocx == null)
                {
                    throw new AxHost.InvalidActiveXStateException("LastRTFirmwareUpdateResult", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Result text comes straight from ocx on each read. Nothing in this class stores
                // or interprets it.
                return ocx.LastRTFirmwareUpdateResult;
            }
        }
        #endregion
    }
}
