/*
 * Exposes localized texts and bitmaps from the application's resources as static read-only
 * properties of one sealed class. Each getter turns its own integer into an entry name through the
 * shared StringLookup delegate. It then passes the ResourceManager property, that name and the
 * shared resourceCulture to ResourceLookup.GetString for text or ResourceLookup.GetObject for
 * images; images also pass through ObjectValueGetter.GetObjectValue and a cast to Bitmap. The
 * static constructor registers the class with TypeRegistry before any member is first touched, and
 * StringLookup must already hold a delegate by the first property read. Nothing is cached per
 * property, so every read repeats the whole lookup. StandardModule and HideModuleName let Visual
 * Basic code call the properties without the class name, while C# callers still write
 * StringResources; DebuggerNonUserCode makes a debugger that skips non-user code step over the
 * getters.
 */
namespace Dialogs
{
    using App.Dialogs.WindowsMail;
    using Dialogs2;
    using global::Microsoft.VisualBasic;
    using global::Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.CodeDom.Compiler;
    using System.Diagnostics;
    using System.Drawing;
    using System.Globalization;
    using System.Resources;

    [StandardModule, HideModuleName, DebuggerNonUserCode, GeneratedCode("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")]
    internal sealed partial class StringResources
    {
        private static ResourceManager resourceMan;

        /// <summary>
        /// Every getter reads this field at the moment it runs and hands it to the lookup as the
        /// culture argument. A new value therefore affects the next property read, but not strings
        /// or bitmaps that callers already hold. The field is static and read without a lock, so if
        /// another thread changes it between two reads, two consecutive properties can come from
        /// different cultures.
        /// </summary>
        private static CultureInfo resourceCulture;

        /// <summary>
        /// Turns each getter's integer into the name under which the entry is looked up. The
        /// integer literal, not the property's own name, is the only thing that ties a property to
        /// its entry. One static delegate serves every getter, and it must be assigned before the
        /// first read: calling Invoke on a null delegate field throws NullReferenceException, and
        /// no getter guards against that. It is internal, so any code in the assembly may replace
        /// it, and later reads then resolve through the new delegate.
        /// </summary>
        [NonSerialized]
        internal static StringResolver StringLookup;

        /// <summary>
        /// Because the class declares an explicit static constructor, the runtime runs it exactly
        /// once, just before the first access to any static member, including a first write to
        /// StringLookup. Other threads wait until it finishes. If TypeRegistry.Register throws, the
        /// runtime wraps the exception in TypeInitializationException, and every later use of the
        /// class throws again for the life of the application domain.
        /// </summary>
        static StringResources()
        {
            // Registers the Type object itself, not an instance. The constructor assigns no field,
            // so running it does not by itself make StringLookup usable.
            TypeRegistry.Register(typeof(StringResources));
        }

        /// <summary>
        /// All string getters share this shape. The manager, the name StringLookup gives for the
        /// key and the current culture go to ResourceLookup.GetString, and its result is returned
        /// untouched. No fallback or null check is added here, so whatever the lookup yields for an
        /// entry reaches the caller as is.
        /// </summary>
        internal static string AskForActivityLogsDeletion
        {
            get
            {
                // The receiver and arguments are evaluated left to right: the
                // ResourceLookup.GetString field is read, then the ResourceManager property, then
                // StringLookup.Invoke(60924), then resourceCulture, and only then is GetString
                // called. If the ResourceManager getter throws, StringLookup is not invoked for
                // that read. Whatever the resolver or the lookup throws reaches the caller,
                // because no getter in this class catches anything.
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(60924), resourceCulture);
            }
        }

        /// <summary>
        /// Singular and plural prompts are separate entries with separate integers: 60961 here and
        /// 60986 for AskForCalsRemoval. No getter takes a count, so the caller chooses between
        /// them.
        /// </summary>
        internal static string AskForCalRemoval
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(60961), resourceCulture);
            }
        }

        internal static string AskForCalsRemoval
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(60986), resourceCulture);
            }
        }

        /// <summary>
        /// Reading AskForCancel twice runs the resolver and the lookup twice. A caller that needs
        /// the text repeatedly can keep the first result in a local; nothing in this getter changes
        /// between reads unless resourceCulture or StringLookup is reassigned.
        /// </summary>
        internal static string AskForCancel
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61011), resourceCulture);
            }
        }

        /// <summary>
        /// AskForCertificateRemoval and AskForCertificatesRemoval split singular from plural like
        /// the other prompts. The integers 61028 and 61061 are resolved independently, so an entry
        /// that is missing for one does not affect the other.
        /// </summary>
        internal static string AskForCertificateRemoval
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61028), resourceCulture);
            }
        }

        internal static string AskForCertificatesRemoval
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61061), resourceCulture);
            }
        }

        internal static string AskForConnectingToMultiUser
        {
            get
            {
                // This getter contains no cast, so unlike the image getters it cannot raise
                // InvalidCastException itself. An entry of the wrong kind would surface as
                // whatever ResourceLookup.GetString does with it.
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61098), resourceCulture);
            }
        }

        internal static string AskForDnsblDeletion
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61135), resourceCulture);
            }
        }

        internal static string AskForDnsblsDeletion
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61164), resourceCulture);
            }
        }

        /// <summary>
        /// The integers rise strictly from the top of the class to the bottom, and the properties
        /// follow the case-insensitive alphabetical order of their names, so no two getters share
        /// an integer. A new property needs an integer that StringLookup maps to its own entry.
        /// Reusing a neighbour's integer would silently return the neighbour's text, with no error.
        /// </summary>
        internal static string AskForFileExceptionDeletion
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61193), resourceCulture);
            }
        }

        internal static string AskForFileExceptionsDeletion
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61230), resourceCulture);
            }
        }

        internal static string AskForFileRestrictionDeletion
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61271), resourceCulture);
            }
        }

        internal static string AskForFileRestrictionsDeletion
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61312), resourceCulture);
            }
        }

        /// <summary>
        /// AskForHistoriesDeletion comes before AskForHistoryDeletion because the properties are
        /// ordered by name, not singular before plural. Their integers, 61353 and 61386, follow
        /// that same order.
        /// </summary>
        internal static string AskForHistoriesDeletion
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61353), resourceCulture);
            }
        }

        internal static string AskForHistoryDeletion
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61386), resourceCulture);
            }
        }

        internal static string AskForMultiUserModeReset
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61415), resourceCulture);
            }
        }

        internal static string AskForProfileDeletion
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61448), resourceCulture);
            }
        }

        internal static string AskForProfilesDeletion
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61477), resourceCulture);
            }
        }

        internal static string AskForTagDeletion
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61510), resourceCulture);
            }
        }

        /// <summary>
        /// The disable and enable prompts, and their plural forms below, each resolve their own
        /// integer: 61535 and 61560 here, and 61610 and 61635 for the plural getters. Swapping two
        /// literals while editing would swap the texts shown, and nothing would report it.
        /// </summary>
        internal static string AskForUserDisable
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61535), resourceCulture);
            }
        }

        internal static string AskForUserEnable
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61560), resourceCulture);
            }
        }

        internal static string AskForUserRemoval
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61585), resourceCulture);
            }
        }

        internal static string AskForUsersDisable
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61610), resourceCulture);
            }
        }

        internal static string AskForUsersEnable
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61635), resourceCulture);
            }
        }

        internal static string AskForUsersRemoval
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61660), resourceCulture);
            }
        }

        internal static string AskForWindowsLiveMailEmailsExport
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61685), resourceCulture);
            }
        }

        internal static string AskForWindowsMailEmailsExport
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61730), resourceCulture);
            }
        }

        internal static string AskOnExit
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61771), resourceCulture);
            }
        }

        internal static string AskToCancelBackup
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61784), resourceCulture);
            }
        }

        /// <summary>
        /// As with every prompt here, the getter only fetches the question text. Showing a dialog
        /// and acting on the answer happens in the caller.
        /// </summary>
        internal static string AskToCancelFirstRunWizard
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61809), resourceCulture);
            }
        }

        internal static string AskToCancelRecovery
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(61846), resourceCulture);
            }
        }

        /// <summary>
        /// All image getters share this two-step shape. ResourceLookup.GetObject fetches the object for
        /// the key, using the same manager and culture as the strings. ObjectValueGetter.GetObjectValue then
        /// receives that object before the cast. The inner call has finished before the outer one
        /// is invoked.
        /// </summary>
        internal static Bitmap Computer16
        {
            get
            {
                // The culture is passed for images too. This means a culture-specific resource set
                // can supply its own picture under the same key.
                // An explicit cast passes null through as null. It throws InvalidCastException
                // when the object is not a Bitmap. An entry stored under another type therefore
                // fails here, on the first read of this property, not when the resources are
                // loaded.
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(62649), resourceCulture));
            }
        }

        /// <summary>
        /// Like Computer16, this getter keeps no reference to the Bitmap it returns. Whether two
        /// reads yield the same instance depends on ResourceLookup.GetObject and the manager, not
        /// on anything in this class. Because the getter stores nothing, it holds nothing that
        /// would need disposing here.
        /// </summary>
        internal static Bitmap CopyHS
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(62736), resourceCulture));
            }
        }

        internal static Bitmap Cpu16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(62745), resourceCulture));
            }
        }

        /// <summary>
        /// DashboardHelp and DashboardHelpHover, like the DashboardMenu pair below, are two
        /// independent lookups: 62931 and 62952. Any switch between them on pointer movement
        /// happens in callers, and each switch that reads a property again repeats the lookup and
        /// the cast.
        /// </summary>
        internal static Bitmap DashboardHelp
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(62931), resourceCulture));
            }
        }

        internal static Bitmap DashboardHelpHover
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(62952), resourceCulture));
            }
        }

        internal static Bitmap DashboardMenu
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(62977), resourceCulture));
            }
        }

        internal static Bitmap DashboardMenuHover
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(62998), resourceCulture));
            }
        }

        /// <summary>
        /// DatabaseServer16 and DatabaseServer48 differ only in their integers, 63023 and 63048.
        /// The numeric suffix plays no part in the lookup, and nothing here scales an image, so a
        /// caller gets whatever size the stored bitmap has.
        /// </summary>
        internal static Bitmap DatabaseServer16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63023), resourceCulture));
            }
        }

        internal static Bitmap DatabaseServer48
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63048), resourceCulture));
            }
        }

        /// <summary>
        /// Text getters and image getters are interleaved by name but share the same resolver,
        /// manager and culture. Only the return type, the extra ObjectValueGetter step and the cast
        /// tell them apart.
        /// </summary>
        internal static string DateLabel
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63102), resourceCulture);
            }
        }

        internal static string DbxFileString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63115), resourceCulture);
            }
        }

        internal static Bitmap DeactivateLicense16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63136), resourceCulture));
            }
        }

        /// <summary>
        /// The three DeactivateLicense texts are separate lookups: 63165, 63218 and 63267. The
        /// getters take no input, so the caller picks which one fits the outcome.
        /// </summary>
        internal static string DeactivateLicenseNegativeServerResponse
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63165), resourceCulture);
            }
        }

        internal static string DeactivateLicenseServerUnavailable
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63218), resourceCulture);
            }
        }

        internal static string DeactivateLicenseSuccess
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63267), resourceCulture);
            }
        }

        /// <summary>
        /// resourceCulture is passed here as well, so a culture-specific resource set could
        /// override this default value along with the display texts. The getter makes no
        /// distinction between text meant for display and text used as data.
        /// </summary>
        internal static string DefaultDNSBL
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63300), resourceCulture);
            }
        }

        internal static Bitmap DefaultFolder16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63317), resourceCulture));
            }
        }

        internal static Bitmap DefaultZoom16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63338), resourceCulture));
            }
        }

        internal static Bitmap Defrag16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63359), resourceCulture));
            }
        }

        internal static string DefragCompleted
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63372), resourceCulture);
            }
        }

        /// <summary>
        /// This property name starts in lower case and must be written exactly so from C#; Visual
        /// Basic callers, whose names are case-insensitive, can use any casing. It is distinct from
        /// DeleteHS just below, which resolves 63406 instead of 63393.
        /// </summary>
        internal static Bitmap delete16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63393), resourceCulture));
            }
        }

        internal static Bitmap DeleteHS
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63406), resourceCulture));
            }
        }

        internal static Bitmap Discovery16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63419), resourceCulture));
            }
        }

        internal static Bitmap Discovery48
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63436), resourceCulture));
            }
        }

        internal static string DiscoveryInstallDatabaseMismatch
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63453), resourceCulture);
            }
        }

        /// <summary>
        /// The five DiscoveryStatus texts, 63498 through 63638, are independent entries. Mapping a
        /// runtime status to one of them happens outside these getters, so a new status needs a new
        /// getter with its own integer.
        /// </summary>
        internal static string DiscoveryStatusInitialising
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63498), resourceCulture);
            }
        }

        internal static string DiscoveryStatusNotInstalled
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63535), resourceCulture);
            }
        }

        internal static string DiscoveryStatusRunning
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63572), resourceCulture);
            }
        }

        internal static string DiscoveryStatusStopped
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63605), resourceCulture);
            }
        }

        internal static string DiscoveryStatusUnknown
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63638), resourceCulture);
            }
        }

        internal static Bitmap Dnsbl32
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63671), resourceCulture));
            }
        }

        internal static string DnsblHostAlreadyExists
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63684), resourceCulture);
            }
        }

        internal static Bitmap Edit16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63717), resourceCulture));
            }
        }

        /// <summary>
        /// License-type labels such as this one, EvaluationLicenseString, NFRLicenseString and the
        /// MultiUser ones are spread through the class by name order rather than grouped. A search
        /// by the LicenseString suffix finds them faster than reading down the file.
        /// </summary>
        internal static string EducationLicenseString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63726), resourceCulture);
            }
        }

        internal static Bitmap EmailAlerts16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63759), resourceCulture));
            }
        }

        internal static Bitmap EmailAlerts48
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63780), resourceCulture));
            }
        }

        /// <summary>
        /// EmailArchiver192 comes before EmailArchiver96 because names are compared as text, where
        /// '1' sorts before '9'. The integers 63801 and 63826 follow that order.
        /// </summary>
        internal static Bitmap EmailArchiver192
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63801), resourceCulture));
            }
        }

        internal static Bitmap EmailArchiver96
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63826), resourceCulture));
            }
        }

        internal static string EmailClientNotInstalled
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63847), resourceCulture);
            }
        }

        internal static Bitmap EmailFile16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63880), resourceCulture));
            }
        }

        internal static Bitmap End16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63897), resourceCulture));
            }
        }

        internal static string EnterManuallyString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63906), resourceCulture);
            }
        }

        internal static string EntryHasNoLog
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63935), resourceCulture);
            }
        }

        internal static Bitmap Error48
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(63956), resourceCulture));
            }
        }

        internal static string EvaluationLicenseString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(63969), resourceCulture);
            }
        }

        internal static Bitmap Exchange16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(64002), resourceCulture));
            }
        }

        internal static Bitmap Expand16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(64019), resourceCulture));
            }
        }

        /// <summary>
        /// Expand16 and ExpandString share a stem, but one is an image at 64019 and the other a
        /// text at 64032. From C#, reading the wrong one into a typed target fails at compile time;
        /// assigned to an object target, it slips through.
        /// </summary>
        internal static string ExpandString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(64032), resourceCulture);
            }
        }

        /// <summary>
        /// Several expiry messages exist as separate entries: ExpiredUpdateAndSupport here,
        /// StringExpired, TrialExpired and UpdatesLicenseExpired. Each resolves its own integer, so
        /// editing one leaves the others unchanged.
        /// </summary>
        internal static string ExpiredUpdateAndSupport
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(64049), resourceCulture);
            }
        }

        internal static Bitmap Export16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(64082), resourceCulture));
            }
        }

        internal static Bitmap Extension32
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(64095), resourceCulture));
            }
        }

        internal static string FailedLabel
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(64112), resourceCulture);
            }
        }

        internal static string FeatureRequirementOutlook
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(64129), resourceCulture);
            }
        }

        internal static Bitmap File16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(64166), resourceCulture));
            }
        }

        internal static string FileFolderString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(64175), resourceCulture);
            }
        }

        internal static string FoldersString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(64283), resourceCulture);
            }
        }

        /// <summary>
        /// System.Drawing is imported here for Bitmap, but nothing in these getters maps a
        /// System.Drawing.FontStyle value to one of the five FontStyle texts. Each getter takes no
        /// argument, so a caller that lists styles must pair the enum values with these properties
        /// itself.
        /// </summary>
        internal static string FontStyleBold
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(64304), resourceCulture);
            }
        }

        internal static string FontStyleItalic
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(64325), resourceCulture);
            }
        }

        internal static string FontStyleRegular
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(64346), resourceCulture);
            }
        }

        internal static string FontStyleStrikeout
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(64371), resourceCulture);
            }
        }

        internal static string FontStyleUnderline
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(64396), resourceCulture);
            }
        }

        internal static string ForbiddenPassword
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(64421), resourceCulture);
            }
        }

        internal static Bitmap IpIcon16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(65268), resourceCulture));
            }
        }

        internal static Bitmap Junk16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(65323), resourceCulture));
            }
        }

        internal static Bitmap Junk48
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(65332), resourceCulture));
            }
        }

        /// <summary>
        /// Key16 and Key48 resolve 65341 and 65350 on separate reads. Choosing a size is left to
        /// callers, since no getter accepts a size.
        /// </summary>
        internal static Bitmap Key16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(65341), resourceCulture));
            }
        }

        internal static Bitmap Key48
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(65350), resourceCulture));
            }
        }

        internal static Bitmap KnowledgeBase16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(65459), resourceCulture));
            }
        }

        /// <summary>
        /// Lock16, Lock32 and Lock48 resolve 65634, 65643 and 65652. A caller that wants the size
        /// nearest a given display scale has to choose among them itself.
        /// </summary>
        internal static Bitmap Lock16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(65634), resourceCulture));
            }
        }

        internal static Bitmap Lock32
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(65643), resourceCulture));
            }
        }

        internal static Bitmap Lock48
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(65652), resourceCulture));
            }
        }

        /// <summary>
        /// These four LogCompression labels only supply text. No compression setting is read or
        /// chosen here, so a list of options built from them must keep its own mapping from each
        /// label to its setting.
        /// </summary>
        internal static string LogCompressionBestCompression
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(65711), resourceCulture);
            }
        }

        internal static string LogCompressionBestSpeed
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(65752), resourceCulture);
            }
        }

        internal static string LogCompressionDefault
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(65785), resourceCulture);
            }
        }

        internal static string LogCompressionNone
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(65814), resourceCulture);
            }
        }

        /// <summary>
        /// The digits in LogEncryption128 and LogEncryption256 belong to the names only. The
        /// entries are found through 65839 and 65864, and reading these properties sets no key
        /// size.
        /// </summary>
        internal static string LogEncryption128
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(65839), resourceCulture);
            }
        }

        internal static string LogEncryption256
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(65864), resourceCulture);
            }
        }

        internal static string LogEncryptionNone
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(65889), resourceCulture);
            }
        }

        internal static string LogEncryptionPkware
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(65914), resourceCulture);
            }
        }

        internal static string LogonError
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(65943), resourceCulture);
            }
        }

        /// <summary>
        /// LogOperationPaused and LogOperationResumed are separate lookups. The class holds no
        /// paused or running state, so it never tracks which of the two applies.
        /// </summary>
        internal static string LogOperationPaused
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(65960), resourceCulture);
            }
        }

        internal static string LogOperationResumed
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(65985), resourceCulture);
            }
        }

        /// <summary>
        /// The text comes back exactly as stored. If it contains placeholders for a total, filling
        /// them is up to the caller, because this getter receives no count.
        /// </summary>
        internal static string LogTotalExported
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66014), resourceCulture);
            }
        }

        /// <summary>
        /// mail16 keeps its lower-case name and resolves 66039, just before MailShelf128 at 66048.
        /// That order holds because lower-case m and upper-case M compare equal in the
        /// case-insensitive name order the class follows.
        /// </summary>
        internal static Bitmap mail16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66039), resourceCulture));
            }
        }

        /// <summary>
        /// MailShelf128 sorts ahead of MailShelf16 and MailShelf48 because '2' follows '1' at the
        /// position where "128" and "16" first differ. The integers 66048, 66065 and 66082 keep
        /// that order.
        /// </summary>
        internal static Bitmap MailShelf128
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66048), resourceCulture));
            }
        }

        internal static Bitmap MailShelf16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66065), resourceCulture));
            }
        }

        internal static Bitmap MailShelf48
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66082), resourceCulture));
            }
        }

        internal static string ManuallyLabel
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66099), resourceCulture);
            }
        }

        internal static string MaximumUserCountExceeded
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66120), resourceCulture);
            }
        }

        internal static Bitmap Mbox16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66153), resourceCulture));
            }
        }

        internal static string MboxFileString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66162), resourceCulture);
            }
        }

        internal static Bitmap Memory16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66183), resourceCulture));
            }
        }

        /// <summary>
        /// MessagesString here, and StringMessage and StringMessages further down, are three
        /// different entries with similar names: 66196, 69252 and 69273. A caller must pick the
        /// intended one deliberately, because they may hold different text.
        /// </summary>
        internal static string MessagesString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66196), resourceCulture);
            }
        }

        internal static Bitmap MoveFolder16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66217), resourceCulture));
            }
        }

        internal static string MozillaBasedPortableNotFound
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66234), resourceCulture);
            }
        }

        internal static Bitmap MozillaSeaMonkey16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66300), resourceCulture));
            }
        }

        internal static Bitmap MozillaThunderbird16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66350), resourceCulture));
            }
        }

        /// <summary>
        /// Text order puts MultiUser10 before MultiUser3 and MultiUser5, and the integers 66379,
        /// 66412 and 66445 follow suit. The digits in the names never reach the lookup.
        /// </summary>
        internal static string MultiUser10LicenseString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66379), resourceCulture);
            }
        }

        internal static string MultiUser3LicenseString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66412), resourceCulture);
            }
        }

        internal static string MultiUser5LicenseString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66445), resourceCulture);
            }
        }

        internal static Bitmap Network16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66478), resourceCulture));
            }
        }

        /// <summary>
        /// NeverLabel and NoneLabel, at 66491 and 66630, are distinct entries. Neither getter has a
        /// fallback to the other when its own entry is missing.
        /// </summary>
        internal static string NeverLabel
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66491), resourceCulture);
            }
        }

        internal static Bitmap NewFolder16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66508), resourceCulture));
            }
        }

        internal static Bitmap NewFolder32
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66525), resourceCulture));
            }
        }

        /// <summary>
        /// NFRLicenseString sorts after NewFolder32 because case is ignored: at the second letter,
        /// "e" in newfolder comes before "f" in nfr. Its integer, 66542, is accordingly larger than
        /// 66525.
        /// </summary>
        internal static string NFRLicenseString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66542), resourceCulture);
            }
        }

        internal static string NoArchiveOwners
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66567), resourceCulture);
            }
        }

        internal static string NoArchiveProfile
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66588), resourceCulture);
            }
        }

        /// <summary>
        /// NoHTMLPart and NoPlainPart only return messages. Nothing in these getters inspects a
        /// message body.
        /// </summary>
        internal static string NoHTMLPart
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66613), resourceCulture);
            }
        }

        internal static string NoneLabel
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66630), resourceCulture);
            }
        }

        internal static string NoPlainPart
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66643), resourceCulture);
            }
        }

        internal static Bitmap Notes16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66660), resourceCulture));
            }
        }

        /// <summary>
        /// OpenFile and openfolderHS are separate images, at 66673 and 66686. openfolderHS keeps
        /// its lower-case start, so C# callers must match that casing exactly.
        /// </summary>
        internal static Bitmap OpenFile
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66673), resourceCulture));
            }
        }

        internal static Bitmap openfolderHS
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66686), resourceCulture));
            }
        }

        internal static Bitmap Outlook16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66703), resourceCulture));
            }
        }

        internal static Bitmap OutlookExpress16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66716), resourceCulture));
            }
        }

        internal static Bitmap Password16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66741), resourceCulture));
            }
        }

        internal static Bitmap Password32
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66758), resourceCulture));
            }
        }

        internal static Bitmap PasteHS
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66775), resourceCulture));
            }
        }

        internal static string PauseLabel
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66788), resourceCulture);
            }
        }

        internal static string PleaseSelectString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66805), resourceCulture);
            }
        }

        internal static Bitmap PointerHS
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66830), resourceCulture));
            }
        }

        internal static Bitmap Postbox16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(66843), resourceCulture));
            }
        }

        /// <summary>
        /// The value is returned as a plain string and is not parsed. Because resourceCulture is
        /// passed, a localized resource set can supply a different value, and a caller that uses it
        /// must cope with an empty or malformed entry itself.
        /// </summary>
        internal static string ProductWebsite
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66895), resourceCulture);
            }
        }

        internal static string ProfilesString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(66967), resourceCulture);
            }
        }

        /// <summary>
        /// ServiceStart16 and ServiceStop16 are images only. Reading them starts or stops nothing.
        /// </summary>
        internal static Bitmap ServiceStart16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(67735), resourceCulture));
            }
        }

        internal static Bitmap ServiceStop16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(67756), resourceCulture));
            }
        }

        /// <summary>
        /// Settings16, Settings48 and Settings96 resolve 67777, 67794 and 67811. The same
        /// three-size pattern appears for Tools16, Tools48 and Tools96, and in each case the caller
        /// picks the variant.
        /// </summary>
        internal static Bitmap Settings16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(67777), resourceCulture));
            }
        }

        internal static Bitmap Settings48
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(67794), resourceCulture));
            }
        }

        internal static Bitmap Settings96
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(67811), resourceCulture));
            }
        }

        /// <summary>
        /// The Shield images are six separate lookups, from 67943 to 68044. Picking one to match a
        /// state is done by callers, and the Flash variant is the only one with a second,
        /// 48-suffixed entry.
        /// </summary>
        internal static Bitmap ShieldFlash16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(67943), resourceCulture));
            }
        }

        internal static Bitmap ShieldFlash48
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(67964), resourceCulture));
            }
        }

        internal static Bitmap ShieldGreen16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(67985), resourceCulture));
            }
        }

        internal static Bitmap ShieldOrange16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(68006), resourceCulture));
            }
        }

        internal static Bitmap ShieldRed16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(68027), resourceCulture));
            }
        }

        internal static Bitmap ShieldUnknown16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(68044), resourceCulture));
            }
        }

        internal static Bitmap Shortcut16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(68065), resourceCulture));
            }
        }

        /// <summary>
        /// SmallWindowBackground and SmallWindowHeader are fetched again on every read. A form that
        /// repaints often and reads the property each time repeats the lookup and the cast each
        /// time.
        /// </summary>
        internal static Bitmap SmallWindowBackground
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(68194), resourceCulture));
            }
        }

        internal static Bitmap SmallWindowHeader
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(68223), resourceCulture));
            }
        }

        /// <summary>
        /// The four SmtpNotification texts are resolved with resourceCulture like every other
        /// entry. Mail built from them therefore uses whatever resourceCulture holds when the
        /// message is composed, the same value the interface texts use at that moment.
        /// </summary>
        internal static string SmtpNotificationSubject
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68540), resourceCulture);
            }
        }

        internal static string SmtpNotificationTestBody
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68573), resourceCulture);
            }
        }

        internal static string SmtpNotificationUpdateBody
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68606), resourceCulture);
            }
        }

        /// <summary>
        /// SmtpNotificationUpdateBody and SmtpNotificationUpdatesBody, at 68606 and 68643, split
        /// the single and multiple cases. No count is passed, so the caller chooses between them.
        /// </summary>
        internal static string SmtpNotificationUpdatesBody
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68643), resourceCulture);
            }
        }

        internal static Bitmap Spam16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(68680), resourceCulture));
            }
        }

        internal static Bitmap Spam48
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(68689), resourceCulture));
            }
        }

        internal static string SpecialThanks
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68698), resourceCulture);
            }
        }

        internal static Bitmap Star16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(68719), resourceCulture));
            }
        }

        /// <summary>
        /// StatusCancelled through StatusPrepare are six fixed texts. The class stores no current
        /// status, so nothing here remembers which text was last shown.
        /// </summary>
        internal static string StatusCancelled
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68728), resourceCulture);
            }
        }

        internal static string StatusCompleted
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68749), resourceCulture);
            }
        }

        internal static string StatusConnect
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68770), resourceCulture);
            }
        }

        internal static string StatusDisconnect
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68791), resourceCulture);
            }
        }

        internal static string StatusExportingEmails
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68816), resourceCulture);
            }
        }

        internal static string StatusPrepare
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68845), resourceCulture);
            }
        }

        internal static string StringApplicationUpdate
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68866), resourceCulture);
            }
        }

        internal static string StringCheckForUpdates
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68899), resourceCulture);
            }
        }

        internal static string StringComponentUpdate
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68928), resourceCulture);
            }
        }

        /// <summary>
        /// StringConnectionFailed and TrialNoConnection are separate entries, at 68957 and 70259. A
        /// caller showing a connection problem chooses which wording applies.
        /// </summary>
        internal static string StringConnectionFailed
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68957), resourceCulture);
            }
        }

        internal static string StringEditDnsbl
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(68990), resourceCulture);
            }
        }

        internal static string StringEditTag
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(69011), resourceCulture);
            }
        }

        internal static string StringEmptyFolder
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(69032), resourceCulture);
            }
        }

        internal static string StringEnterSearchString
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(69057), resourceCulture);
            }
        }

        internal static string StringExpired
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(69090), resourceCulture);
            }
        }

        internal static string StringHelp
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(69111), resourceCulture);
            }
        }

        internal static string StringInstallUpdates
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(69128), resourceCulture);
            }
        }

        internal static string StringInternalDatabase
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(69157), resourceCulture);
            }
        }

        /// <summary>
        /// Like every text here, this message is fetched only. No retention policy is read or
        /// checked by the getter.
        /// </summary>
        internal static string StringLockedRetentionPolicy
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(69190), resourceCulture);
            }
        }

        internal static string StringManageTags
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(69227), resourceCulture);
            }
        }

        internal static string StringMessage
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(69252), resourceCulture);
            }
        }

        internal static string StringMessages
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(69273), resourceCulture);
            }
        }

        internal static string StringMultiUserEnvironment
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(69294), resourceCulture);
            }
        }

        internal static string StringNewTag
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(69331), resourceCulture);
            }
        }

        internal static string StringNewUser
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(69348), resourceCulture);
            }
        }

        internal static string StringOutOfDate
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(69369), resourceCulture);
            }
        }

        internal static Bitmap Support16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(69943), resourceCulture));
            }
        }

        internal static Bitmap TabBackground
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(70022), resourceCulture));
            }
        }

        /// <summary>
        /// These tag names are returned in the current resourceCulture. If a caller stores them as
        /// data, the stored value depends on the culture in effect at that moment.
        /// </summary>
        internal static string TagToDo
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70119), resourceCulture);
            }
        }

        internal static string TagWork
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70132), resourceCulture);
            }
        }

        internal static string TaskIsAlreadyRunning
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70145), resourceCulture);
            }
        }

        internal static Bitmap Tools16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(70174), resourceCulture));
            }
        }

        internal static Bitmap Tools48
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(70187), resourceCulture));
            }
        }

        internal static Bitmap Tools96
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(70200), resourceCulture));
            }
        }

        /// <summary>
        /// The getter only returns the message text. No characters are checked here.
        /// </summary>
        internal static string ToolTipIllegalChars
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70213), resourceCulture);
            }
        }

        /// <summary>
        /// The Trial texts resolve 70242 through 70494. The getters check no license or trial
        /// state, so showing the right message is entirely the caller's decision.
        /// </summary>
        internal static string TrialExpired
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70242), resourceCulture);
            }
        }

        internal static string TrialNoConnection
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70259), resourceCulture);
            }
        }

        internal static string TrialRequestLink
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70284), resourceCulture);
            }
        }

        internal static string TrialRestrictionExport
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70309), resourceCulture);
            }
        }

        internal static string TrialRestrictionExportSelected
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70342), resourceCulture);
            }
        }

        internal static string TrialRestrictionPrint
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70465), resourceCulture);
            }
        }

        internal static string TrialRestrictionSave
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70494), resourceCulture);
            }
        }

        internal static string UnshareFolderFailed
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70523), resourceCulture);
            }
        }

        /// <summary>
        /// UnsupportedBuild, UnsupportedDrive, UnsupportedOs and UnsupportedSQLiteDrive only return
        /// messages. No build, drive or system check runs inside these getters.
        /// </summary>
        internal static string UnsupportedBuild
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70552), resourceCulture);
            }
        }

        internal static string UnsupportedDrive
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70577), resourceCulture);
            }
        }

        internal static string UnsupportedOs
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70602), resourceCulture);
            }
        }

        internal static string UnsupportedSQLiteDrive
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70623), resourceCulture);
            }
        }

        internal static Bitmap Unzoom16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(70656), resourceCulture));
            }
        }

        internal static string UpdateAvailable
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70669), resourceCulture);
            }
        }

        /// <summary>
        /// UpdateGreen, UpdateGrey and UpdateRed sit together at 70690, 70707 and 70724.
        /// UpdateYellow comes much later, at 71349, because in text order "updatey" follows every
        /// name starting with "updates". Otherwise the four getters are alike.
        /// </summary>
        internal static Bitmap UpdateGreen
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(70690), resourceCulture));
            }
        }

        internal static Bitmap UpdateGrey
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(70707), resourceCulture));
            }
        }

        internal static Bitmap UpdateRed
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(70724), resourceCulture));
            }
        }

        internal static string UpdatesAvailable
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70737), resourceCulture);
            }
        }

        internal static string UpdatesCheckingforUpdates
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70762), resourceCulture);
            }
        }

        internal static string UpdatesCouldNotSearch
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70799), resourceCulture);
            }
        }

        internal static string UpdatesDownloadAndInstall
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70828), resourceCulture);
            }
        }

        internal static string UpdatesDownloadInstall
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70865), resourceCulture);
            }
        }

        /// <summary>
        /// UpdateSelected falls between UpdatesDownloadInstall and UpdatesInstallError because case
        /// is ignored. Compared in lower case, the eighth letter "e" follows "d" and precedes "i",
        /// so the integer 70898 lies between 70865 and 70919.
        /// </summary>
        internal static string UpdateSelected
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70898), resourceCulture);
            }
        }

        internal static string UpdatesInstallError
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70919), resourceCulture);
            }
        }

        internal static string UpdatesLatestWereInstalled
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70948), resourceCulture);
            }
        }

        /// <summary>
        /// The five UpdatesLicense texts, 70985 through 71101, are separate messages. The getters
        /// receive no license result, so mapping a result to a message happens in the caller.
        /// </summary>
        internal static string UpdatesLicenseBlocked
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(70985), resourceCulture);
            }
        }

        internal static string UpdatesLicenseCorrupt
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(71014), resourceCulture);
            }
        }

        internal static string UpdatesLicenseExpired
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(71043), resourceCulture);
            }
        }

        internal static string UpdatesLicenseInvalid
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(71072), resourceCulture);
            }
        }

        internal static string UpdatesLicenseProblem
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(71101), resourceCulture);
            }
        }

        internal static string UpdatesNewUpdateAvailable
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(71130), resourceCulture);
            }
        }

        internal static Bitmap UpdateYellow
        {
            get
            {
                // Traced for this property: StringLookup.Invoke(71349) yields the name, GetObject
                // fetches the object for resourceCulture, and GetObjectValue receives it. The cast
                // to Bitmap then happens on this very read, so a wrongly typed entry surfaces only
                // when UpdateYellow is first used.
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(71349), resourceCulture));
            }
        }

        /// <summary>
        /// User16 and User32 are separate from Users16 and Users48 at the end of the class. The
        /// singular and plural images differ only by which property is read.
        /// </summary>
        internal static Bitmap User16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(71366), resourceCulture));
            }
        }

        internal static Bitmap User32
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(71375), resourceCulture));
            }
        }

        /// <summary>
        /// The numeric suffix does not build the key. UserActionDescription29, 3 and 30 resolve
        /// 72077, 72110 and 72143 in that order, which is the text order of their names. A caller
        /// that indexes these by number must map each number to its property by hand.
        /// </summary>
        internal static string UserActionDescription29
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72077), resourceCulture);
            }
        }

        internal static string UserActionDescription3
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72110), resourceCulture);
            }
        }

        internal static string UserActionDescription30
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72143), resourceCulture);
            }
        }

        internal static string UserActionDescription31
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72176), resourceCulture);
            }
        }

        internal static string UserActionDescription32
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72209), resourceCulture);
            }
        }

        internal static string UserActionDescription33
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72242), resourceCulture);
            }
        }

        internal static string UserActionDescription34
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72275), resourceCulture);
            }
        }

        internal static string UserActionDescription35
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72308), resourceCulture);
            }
        }

        internal static string UserActionDescription36
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72341), resourceCulture);
            }
        }

        internal static string UserActionDescription37
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72374), resourceCulture);
            }
        }

        internal static string UserActionDescription38
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72407), resourceCulture);
            }
        }

        /// <summary>
        /// UserActionDescription4 comes after UserActionDescription38 for the same reason: in text
        /// order, '4' follows '3'. Its integer, 72440, is larger than 72407.
        /// </summary>
        internal static string UserActionDescription4
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72440), resourceCulture);
            }
        }

        internal static string UserActionDescription5
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72473), resourceCulture);
            }
        }

        internal static string UserActionDescription6
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72506), resourceCulture);
            }
        }

        internal static string UserActionDescription7
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72539), resourceCulture);
            }
        }

        internal static string UserActionDescription8
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72572), resourceCulture);
            }
        }

        /// <summary>
        /// UserActionDescription9 closes this run at 72605. A new description numbered 10 or more
        /// would sort before 29 by name, so the placement of its integer must come from the
        /// resolver, not from the name's number.
        /// </summary>
        internal static string UserActionDescription9
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72605), resourceCulture);
            }
        }

        internal static string UserAlreadyExists
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72638), resourceCulture);
            }
        }

        /// <summary>
        /// The same text order holds here: 1, then 10 through 19, then 2, then 20, resolving 72663
        /// for the first and 73107 for the last. The getters rely only on each literal.
        /// </summary>
        internal static string UserPrivilegeDescription1
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72663), resourceCulture);
            }
        }

        internal static string UserPrivilegeDescription10
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72700), resourceCulture);
            }
        }

        internal static string UserPrivilegeDescription11
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72737), resourceCulture);
            }
        }

        internal static string UserPrivilegeDescription12
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72774), resourceCulture);
            }
        }

        internal static string UserPrivilegeDescription13
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72811), resourceCulture);
            }
        }

        internal static string UserPrivilegeDescription14
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72848), resourceCulture);
            }
        }

        internal static string UserPrivilegeDescription15
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72885), resourceCulture);
            }
        }

        internal static string UserPrivilegeDescription16
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72922), resourceCulture);
            }
        }

        internal static string UserPrivilegeDescription17
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72959), resourceCulture);
            }
        }

        internal static string UserPrivilegeDescription18
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(72996), resourceCulture);
            }
        }

        internal static string UserPrivilegeDescription19
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73033), resourceCulture);
            }
        }

        /// <summary>
        /// UserPrivilegeDescription2 sits after UserPrivilegeDescription19 and before
        /// UserPrivilegeDescription20, resolving 73070. Code that loops over privilege numbers
        /// cannot derive the property from the number and must list each property explicitly.
        /// </summary>
        internal static string UserPrivilegeDescription2
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73070), resourceCulture);
            }
        }

        internal static string UserPrivilegeDescription20
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73107), resourceCulture);
            }
        }

        /// <summary>
        /// Users16 and Users48, at 73588 and 73601, are the last entries and carry the largest
        /// integers in the class. Like every image getter, they run the resolver, GetObject,
        /// GetObjectValue and the cast afresh on each read.
        /// </summary>
        internal static Bitmap Users16
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(73588), resourceCulture));
            }
        }

        internal static Bitmap Users48
        {
            get
            {
                return (Bitmap)ObjectValueGetter.GetObjectValue.Invoke(ResourceLookup.GetObject.Invoke(ResourceManager, StringLookup.Invoke(73601), resourceCulture));
            }
        }
    }
}
