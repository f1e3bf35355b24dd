/*
 * Exposes coredll.dll's sndPlaySound as a static P/Invoke call for playing named sounds.
 */
using System.Runtime.InteropServices;

public class Win32 {
    [DllImport("coredll.dll", 
        EntryPoint="sndPlaySound", 
        CharSet = CharSet.Auto)]
    public static extern bool sndPlaySound(string lpszSoundname, uint fuSound);
}
