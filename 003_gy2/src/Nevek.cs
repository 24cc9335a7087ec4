/*
 * Holds one shared, program-wide string array.
 */
using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;

namespace gy2
{
    [StandardModule]
    public sealed class Nevek
    {
        /// <summary>
        /// Starts as an empty array rather than null, so its Length is zero.
        /// </summary>
        public static string[] Név = new string[0];
    }
}
