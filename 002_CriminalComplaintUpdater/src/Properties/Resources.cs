/*
 * Reads program files embedded in this assembly's manifest and returns each as a byte array,
 * copying the whole resource into a new array on every property read.
 */
using System.IO;

namespace CriminalComplaint_Updater.Properties
{
    /// <summary>
    /// The freshly built program files, embedded by CriminalComplaintUpdater.csproj.
    /// </summary>
    internal class Resources
    {
        internal static byte[] CriminalComplaint
        {
            get { return GetBytes("CriminalComplaint.exe"); }
        }

        internal static byte[] LongFormComplaintLibrary
        {
            get { return GetBytes("LongFormComplaintLibrary.dll"); }
        }

        private static byte[] GetBytes(string name)
        {
            // The name must match a manifest resource name exactly; GetManifestResourceStream
            // returns null when none matches.
            using (Stream s = typeof(Resources).Assembly.GetManifestResourceStream(name))
            using (MemoryStream ms = new MemoryStream())
            {
                s.CopyTo(ms);
                return ms.ToArray();
            }
        }
    }
}
