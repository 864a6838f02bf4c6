/*
 * Defines an internal class holding no state and doing nothing.
 */
namespace Models
{
	internal class DefaultContainer
	{
		/// <summary>
		/// Constructing it runs no setup.
		/// </summary>
		public DefaultContainer()
		{
		}
	}
}
