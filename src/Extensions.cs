/*
 * String extensions the library's own dialogs call on file names.
 */
using System.IO;

namespace Utilities.Extensions
{
    public static class StringExtensions
    {
        /// <summary>
        /// True when the file can't be opened for exclusive read and write, e.g. another stream
        /// holds it open, or it is read-only or missing.
        /// </summary>
        public static bool IsFileLocked(this string path)
        {
            try
            {
                using (new FileStream(path, FileMode.Open, FileAccess.ReadWrite, FileShare.None))
                {
                }
            }
            catch (IOException)
            {
                return true;
            }
            catch (System.UnauthorizedAccessException)
            {
                return true;
            }

            return false;
        }
    }
}
