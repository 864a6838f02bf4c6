/*
 * Holds shared state for the whole process as static fields of one class that has no methods, so
 * any code in the assembly reads and writes the same values directly. The StandardModule attribute
 * lets Visual Basic callers use these members without naming the class. Nothing here assigns a
 * field, so each string, array, object and FolderNode field is null until a caller sets it. Each
 * bool starts false and each int starts at 0. No locking is applied, so callers on several threads
 * must coordinate their own access.
 */
namespace Dialogs3
{
    using Dialogs2;
    using App.Models;
    using System;
    using System.IO;
    using System.Runtime.CompilerServices;

    [Microsoft.VisualBasic.CompilerServices.StandardModule]
    internal sealed partial class GlobalState
    {
        /// <summary>
        /// Every field below is static, so a value written by one caller is seen by all others for
        /// the life of the process.
        /// </summary>
        internal static string Title;
        internal static string Subtitle;
        internal static string Label;
        internal static string Caption;
        internal static string Prefix;
        /// <summary>
        /// Arrays are held by reference, so a caller that changes an element changes it for every
        /// reader, not only its own copy.
        /// </summary>
        internal static string[] Lines;
        internal static string Suffix;
        internal static string[] Tokens;
        internal static string Separator;
        internal static string[] Keywords;
        internal static string Header;
        internal static string[] Footers;
        internal static string Footer;
        internal static object Payload;
        internal static object Context;
        internal static string Host;
        internal static string Address;
        internal static bool IsEnabled;
        internal static int RetryCount;
        internal static bool IsVerbose;
        internal static string Endpoint;
        internal static int TimeoutSeconds;
        internal static bool IsActive;
        internal static bool IsReady;
        internal static string Directory;
        internal static string Filename;
        internal static string Extension;
        internal static string Locale;
        internal static string Culture;
        internal static string Theme;
        internal static string Version;
        internal static string Owner;
        internal static string Comment;
        internal static string Description;
        internal static bool IsDirty;
        internal static string Login;
        internal static string Password;
        internal static string Token;
        internal static string Secret;
        internal static string Realm;
        internal static string Scope;
        internal static string Region;
        internal static int AttemptCount;
        internal static string Nickname;
        internal static string Alias;
        internal static string Group;
        internal static string Role;
        internal static string Category;
        internal static string Source;
        internal static string Target;
        internal static string Route;
        internal static string Query;
        internal static string Filter;
        internal static string Sort;
        internal static bool IsVisible;
        internal static bool IsSelected;
        internal static FolderNode Codec;
        internal static string Mode;
        internal static string Marker;
        internal static string Stamp;
        internal static string Watermark;
        internal static string Code;
        internal static string Signature;
        internal static string Hash;
        internal static bool IsLocked;
        internal static string Checksum;
        internal static string Nonce;
        internal static bool IsOpen;
        internal static string Banner;
        internal static string Tooltip;
        internal static string Placeholder;
        internal static bool IsEditable;
        internal static string Format;
        internal static string Pattern;
        internal static string Template;
        internal static string Draft;
        internal static string Preview;
        internal static string Snapshot;
        /// <summary>
        /// Constants are fixed at compile time and substituted into each use, so changing one takes
        /// a rebuild of the code that uses it. Here 0x100 is 256, 0x10 is 16 and 0x80 is 128.
        /// </summary>
        internal const int MaxPathLength = 260;
        internal const int MaxNameLength = 0x100;
        internal const uint BufferSize = 1024u;
        internal const int HeaderSize = 0x10;
        internal const int ChunkSize = 0x80;
        internal static string DefaultLabel;
        /// <summary>
        /// As a static field, Session belongs to no instance. NonSerialized only affects
        /// serializers that honor the attribute on fields.
        /// </summary>
        [NonSerialized]
        internal static StringResolver Session;

        /// <summary>
        /// FlagSet is a value type, so assigning or passing it copies all seven flags, and a
        /// default instance has every flag false.
        /// </summary>
        internal struct FlagSet
        {
            internal bool IsReadable;
            internal bool IsWritable;
            internal bool IsExecutable;
            internal bool IsHidden;
            internal bool IsArchived;
            internal bool IsCompressed;
            internal bool IsEncrypted;
        }

        /// <summary>
        /// Counters is likewise copied on assignment, and each long is 0 in a default instance.
        /// </summary>
        internal struct Counters
        {
            internal long Ticks;
            internal long Elapsed;
            internal long Offset;
            internal long Size;
            internal long Limit;
        }

        /// <summary>
        /// Off has the underlying value 0 and On has 1, so a default or unassigned ToggleState
        /// reads as Off.
        /// </summary>
        internal enum ToggleState
        {
            Off,
            On
        }
    }
}
