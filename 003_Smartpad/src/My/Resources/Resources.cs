/*
 * Reads the embedded wind.html resource as text each time wind is read, using a fresh stream that
 * is closed after each call.
 */
using System.IO;

namespace Smartpad.My.Resources {
    internal static class Resources {
        // The page Form1 shows, shipped as wind.html.
        internal static string wind {
            get {
                using (var reader = new StreamReader(typeof(Resources).Assembly.GetManifestResourceStream("wind.html"))) {
                    return reader.ReadToEnd();
                }
            }
        }
    }
}
