// Stand-in for NuGet.SemanticVersion as shipped with Squirrel.Windows: "1.2.3" or "1.2.3.4", with an optional "-special" part.
using System;

namespace NuGet
{
    /// <summary>
    /// Unlike NuGet's class, this stub overrides neither Equals nor the comparison operators, so ==
    /// compares references. Use CompareTo instead.
    /// </summary>
    public class SemanticVersion : IComparable<SemanticVersion>
    {
        public Version Version { get; }
        public string SpecialVersion { get; }

        public SemanticVersion(string version)
        {
            if (string.IsNullOrWhiteSpace(version))
                throw new ArgumentException("Empty version", nameof(version));
            var text = version.Trim();
            var dash = text.IndexOf('-');
            SpecialVersion = dash >= 0 ? text.Substring(dash + 1) : string.Empty;
            var numbers = dash >= 0 ? text.Substring(0, dash) : text;
            if (!Version.TryParse(numbers, out var parsed))
                throw new ArgumentException($"'{version}' is not a valid version string.", nameof(version));
            Version = parsed;
        }

        public int CompareTo(SemanticVersion other)
        {
            if (other is null) return 1;
            var result = Normal(Version).CompareTo(Normal(other.Version));
            if (result != 0) return result;
            // A pre-release sorts before the plain release of the same numbers.
            if (SpecialVersion.Length == 0) return other.SpecialVersion.Length == 0 ? 0 : 1;
            if (other.SpecialVersion.Length == 0) return -1;
            return string.Compare(SpecialVersion, other.SpecialVersion, StringComparison.OrdinalIgnoreCase);
        }

        static Version Normal(Version v) => new Version(v.Major, v.Minor, Math.Max(v.Build, 0), Math.Max(v.Revision, 0));

        public override string ToString() => SpecialVersion.Length == 0 ? Version.ToString() : Version + "-" + SpecialVersion;
    }
}
