namespace Dialogs
{
    using System.Resources;

    internal sealed partial class StringResources
    {
        /// <summary>
        /// The embedded resource set, created on first use. It holds none of the hidden entries:
        /// a string lookup gives the name it was asked for, an object lookup null.
        /// </summary>
        internal static ResourceManager ResourceManager
        {
            get
            {
                if (resourceMan == null)
                {
                    resourceMan = new ResourceManager("Dialogs.StringResources", typeof(StringResources).Assembly);
                }
                return resourceMan;
            }
        }

        internal static string AskToDeleteMessage
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73626), resourceCulture);
            }
        }

        internal static string CurrentlyLoggedOnUserNoDisable
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73651), resourceCulture);
            }
        }

        internal static string CurrentlyLoggedOnUserNotDeleted
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73676), resourceCulture);
            }
        }

        internal static string InternalMultiUserDatabaseDoesNotExists
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73701), resourceCulture);
            }
        }

        internal static string ScheduleAskForTriggerRemoval
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73726), resourceCulture);
            }
        }

        internal static string ScheduleEndTask
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73751), resourceCulture);
            }
        }

        internal static string SelectMozillaBasedPortableLocation
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73776), resourceCulture);
            }
        }

        internal static string ShareFolderFailed
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73801), resourceCulture);
            }
        }

        internal static string ShortcutDescription
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73826), resourceCulture);
            }
        }

        internal static string ShortcutText
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73851), resourceCulture);
            }
        }

        internal static string StringSelected
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73876), resourceCulture);
            }
        }

        internal static string WebsiteBug
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73901), resourceCulture);
            }
        }

        internal static string WebsiteIdeas
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73926), resourceCulture);
            }
        }

        internal static string WebsiteLink
        {
            get
            {
                return ResourceLookup.GetString.Invoke(ResourceManager, StringLookup.Invoke(73951), resourceCulture);
            }
        }
    }
}
