// Stand-in for the obfuscator's run time, whose data is not in this repository. Given a type, it
// fills each static StringResolver field in it with a resolver that returns a placeholder made
// from the key alone ("#" and the key: 3507 gives "#3507"). It never yields the hidden text.
using System;
using System.Reflection;

namespace App.Dialogs.WindowsMail
{
	internal static class TypeRegistry
	{
		internal static void Initialize(Type type)
		{
			foreach (FieldInfo field in type.GetFields(BindingFlags.Static | BindingFlags.Public | BindingFlags.NonPublic | BindingFlags.DeclaredOnly))
			{
				if (field.FieldType == typeof(Dialogs2.StringResolver))
				{
					field.SetValue(null, new Dialogs2.StringResolver(key => "#" + key));
				}
			}
		}

		internal static void Register(Type type)
		{
			Initialize(type);
		}

		internal static void hdk(Type type)
		{
			Initialize(type);
		}
	}
}
