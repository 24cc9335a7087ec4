/*
 * Keeps five names, in a fixed order, in one static array.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace gy6
{
    [StandardModule]
    public sealed class Tömb
    {
        /// <summary>
        /// Valid indexes run from 0 to 4.
        /// </summary>
        public static string[] Név = new string[] { "Aliz", "Béla", "Cili", "Dani", "Ernő" };
    }
}
