namespace App.Dialogs.WindowsMail
{
	using Microsoft.VisualBasic.CompilerServices;

	/// <summary>
	/// Plain settings holder; Algorithm and Level start at their enums' zero value.
	/// </summary>
	internal class ArchiveOptions
	{
		internal string FileName;

		internal bool UseEncryption;

		internal string ArchivePassword;

		internal Ionic.Zip.EncryptionAlgorithm Algorithm;

		internal Ionic.Zlib.CompressionLevel Level;

		internal string Comment;
	}
}
