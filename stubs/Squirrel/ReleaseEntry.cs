// Stand-in for Squirrel.ReleaseEntry and Squirrel.UpdateInfo: one line of a RELEASES file ("SHA1 file-name size") and the releases found newer than the install.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Text.RegularExpressions;
using NuGet;

namespace Squirrel
{
    public class ReleaseEntry
    {
        static readonly Regex FileName = new Regex(@"^(?<name>.+?)-(?<ver>\d+(\.\d+)+(-(?!full\b|delta\b)[0-9A-Za-z.]+)?)(-(?<kind>full|delta))?\.nupkg$", RegexOptions.IgnoreCase);

        public string SHA1 { get; private set; }
        public string Filename { get; private set; }
        public long Filesize { get; private set; }
        public bool IsDelta { get; private set; }
        public SemanticVersion Version { get; private set; }

        public static ReleaseEntry ParseReleaseEntry(string line)
        {
            // Any first column is accepted as the SHA1 without checking its form. Squirrel
            // requires 40 hexadecimal digits there.
            var parts = line.Trim().Split(new[] { ' ', '\t' }, StringSplitOptions.RemoveEmptyEntries);
            if (parts.Length != 3)
                throw new FormatException("Invalid RELEASES line: " + line);
            var name = Uri.UnescapeDataString(parts[1]);
            var slash = name.LastIndexOfAny(new[] { '/', '\\' });
            if (slash >= 0) name = name.Substring(slash + 1);
            var m = FileName.Match(name);
            if (!m.Success)
                throw new FormatException("Invalid package name in RELEASES: " + name);
            return new ReleaseEntry
            {
                SHA1 = parts[0],
                Filename = name,
                Filesize = long.Parse(parts[2], CultureInfo.InvariantCulture),
                IsDelta = m.Groups["kind"].Value.Equals("delta", StringComparison.OrdinalIgnoreCase),
                Version = new SemanticVersion(m.Groups["ver"].Value)
            };
        }

        public static List<ReleaseEntry> ParseReleaseFile(string text)
        {
            var list = new List<ReleaseEntry>();
            foreach (var line in text.Split(new[] { '\r', '\n' }, StringSplitOptions.RemoveEmptyEntries))
            {
                if (line.Trim().Length == 0 || line.TrimStart().StartsWith("#")) continue;
                list.Add(ParseReleaseEntry(line));
            }
            return list;
        }
    }

    public class UpdateInfo
    {
        public SemanticVersion CurrentlyInstalledVersion { get; internal set; }
        public List<ReleaseEntry> ReleasesToApply { get; } = new List<ReleaseEntry>();
    }
}
