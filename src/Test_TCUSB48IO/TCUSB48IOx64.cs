/*
 * Declares P/Invoke entry points into the native TCUSB48IOx64.dll, each taking a module number as
 * its first argument. Every import uses the cdecl calling convention and ExactSpelling, so the
 * runtime binds to the exact exported name without trying A or W suffixes. SetLastError lets
 * callers read Marshal.GetLastWin32Error right after a call.
 */
using System;
using System.Runtime.InteropServices;

namespace Test_TCUSB48IO
{
	public class TCUSB48IOx64
	{
		// Déclaration des dll dont les fonctions vont être utilisées

		[DllImport("TCUSB48IOx64.dll", ExactSpelling=true, CharSet=CharSet.Ansi, SetLastError=true, CallingConvention=CallingConvention.Cdecl)]
        public static extern int TCUSB48IO_Refresh(int NModule);

        /// <summary>
        /// NumSerie is passed by reference, so the native code gets a pointer to a 32-bit unsigned
        /// variable, and any value it writes there is visible to the caller after the call.
        /// </summary>
        [DllImport("TCUSB48IOx64.dll", ExactSpelling=true, CharSet=CharSet.Ansi, SetLastError=true, CallingConvention=CallingConvention.Cdecl)]
        public static extern int TCUSB48IO_OpenN(int NModule, ref UInt32 NumSerie);

        [DllImport("TCUSB48IOx64.dll", ExactSpelling=true, CharSet=CharSet.Ansi, SetLastError=true, CallingConvention=CallingConvention.Cdecl)]
        public static extern int TCUSB48IO_Close(int NModule);

        /// <summary>
        /// Data is passed by reference as a 32-bit unsigned value, so the result is read from the
        /// caller's variable after the call.
        /// </summary>
        [DllImport("TCUSB48IOx64.dll", ExactSpelling=true, CharSet=CharSet.Ansi, SetLastError=true, CallingConvention=CallingConvention.Cdecl)]
        public static extern int TCUSB48IO_Input(int NModule, ref UInt32 Data);

        /// <summary>
        /// Data is marshalled as a 16-bit unsigned value, so only 16 bits reach the native call,
        /// while Input reads into a 32-bit variable.
        /// </summary>
        [DllImport("TCUSB48IOx64.dll", ExactSpelling=true, CharSet=CharSet.Ansi, SetLastError=true, CallingConvention=CallingConvention.Cdecl)]
        public static extern int TCUSB48IO_Output(int NModule, ushort Data);

        [DllImport("TCUSB48IOx64.dll", ExactSpelling=true, CharSet=CharSet.Ansi, SetLastError=true, CallingConvention=CallingConvention.Cdecl)]
        public static extern int TCUSB48IO_BitInput(int NModule, int Entree);

        /// <summary>
        /// Returns void, so no status comes back from this call.
        /// </summary>
        [DllImport("TCUSB48IOx64.dll", ExactSpelling=true, CharSet=CharSet.Ansi, SetLastError=true, CallingConvention=CallingConvention.Cdecl)]
        public static extern void TCUSB48IO_BitOutput(int NModule, int Sortie, int etat);

        [DllImport("TCUSB48IOx64.dll", ExactSpelling=true, CharSet=CharSet.Ansi, SetLastError=true, CallingConvention=CallingConvention.Cdecl)]
        public static extern int TCUSB48IO_BitReadBack(int NModule, int Sortie);

        /// <summary>
        /// Data is passed as a pointer to a single byte, so the native side has one byte to write
        /// into.
        /// </summary>
        [DllImport("TCUSB48IOx64.dll", ExactSpelling=true, CharSet=CharSet.Ansi, SetLastError=true, CallingConvention=CallingConvention.Cdecl)]
        public static extern int TCUSB48IO_Counter(int NModule, int Entree, ref byte Data);

        [DllImport("TCUSB48IOx64.dll", ExactSpelling=true, CharSet=CharSet.Ansi, SetLastError=true, CallingConvention=CallingConvention.Cdecl)]
        public static extern int TCUSB48IO_WdgRun(int NModule);

        /// <summary>
        /// Stop, Rearm, ResetPort and CyclePort return void, while WdgRun returns an int.
        /// </summary>
        [DllImport("TCUSB48IOx64.dll", ExactSpelling=true, CharSet=CharSet.Ansi, SetLastError=true, CallingConvention=CallingConvention.Cdecl)]
        public static extern void TCUSB48IO_WdgStop(int NModule);

        [DllImport("TCUSB48IOx64.dll", ExactSpelling=true, CharSet=CharSet.Ansi, SetLastError=true, CallingConvention=CallingConvention.Cdecl)]
        public static extern void TCUSB48IO_WdgRearm(int NModule);

        [DllImport("TCUSB48IOx64.dll", ExactSpelling=true, CharSet=CharSet.Ansi, SetLastError=true, CallingConvention=CallingConvention.Cdecl)]
        public static extern void TCUSB48IO_ResetPort(int NModule);

        [DllImport("TCUSB48IOx64.dll", ExactSpelling=true, CharSet=CharSet.Ansi, SetLastError=true, CallingConvention=CallingConvention.Cdecl)]
        public static extern void TCUSB48IO_CyclePort(int NModule);
    }
}
