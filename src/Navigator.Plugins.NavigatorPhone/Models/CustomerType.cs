namespace Navigator.Plugins.NavigatorPhone.Models
{
    /// <summary>
    /// What a caller's number matched in the customer file: no customer, one customer or several.
    /// </summary>
    public enum CustomerType
    {
        Unknown,
        Single,
        Multiple
    }
}
