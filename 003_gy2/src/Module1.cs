/*
 * Console entry point that writes one fixed line, then exits.
 */
using System;
using Microsoft.VisualBasic;
 
namespace gy2
{
    static class Module1
    {
        /// <summary>
        /// Main thread runs in a single-threaded COM apartment.
        /// </summary>
        [STAThread]
        public static void Main()
        {
            Console.WriteLine("Konzolalkalmazás fut");
        }
    }
}
