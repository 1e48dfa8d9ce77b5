using System;

namespace Navigator.Updater.Contracts
{
    /// <summary>
    /// A client or server version: "major.minor.patch" (a fourth number is kept), with an optional
    /// "-special" suffix.
    /// </summary>
    public class SemanticVersion : IComparable<SemanticVersion>
    {
        private readonly Version _version;
        private readonly string _special;

        public SemanticVersion(string version)
        {
            if (string.IsNullOrWhiteSpace(version))
            {
                throw new ArgumentException("Version is empty.", nameof(version));
            }

            var text = version.Trim();
            var dash = text.IndexOf('-');
            _special = dash >= 0 ? text.Substring(dash + 1) : string.Empty;
            if (!Version.TryParse(dash >= 0 ? text.Substring(0, dash) : text, out _version))
            {
                throw new ArgumentException($"'{version}' is not a valid version string.", nameof(version));
            }
        }

        public SemanticVersion(Version version)
        {
            _version = version ?? throw new ArgumentNullException(nameof(version));
            _special = string.Empty;
        }

        public int Major => _version.Major;

        public int Minor => _version.Minor;

        public int CompareTo(SemanticVersion other)
        {
            if (other == null)
            {
                return 1;
            }

            var result = Normal(_version).CompareTo(Normal(other._version));
            if (result != 0)
            {
                return result;
            }

            // A pre-release comes before the release of the same numbers.
            if (_special.Length == 0)
            {
                return other._special.Length == 0 ? 0 : 1;
            }

            return other._special.Length == 0 ? -1 : string.Compare(_special, other._special, StringComparison.OrdinalIgnoreCase);
        }

        private static Version Normal(Version v)
        {
            return new Version(v.Major, v.Minor, Math.Max(v.Build, 0), Math.Max(v.Revision, 0));
        }

        public override string ToString()
        {
            return _special.Length == 0 ? _version.ToString() : _version + "-" + _special;
        }
    }
}
