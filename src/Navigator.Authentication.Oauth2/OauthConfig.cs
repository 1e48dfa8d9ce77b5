namespace Navigator.Authentication.Oauth2
{
    /// <summary>
    /// Client registration and the provider's endpoints used by the sign-in and token requests.
    /// </summary>
    public class OauthConfig
    {
        public string ClientID { get; set; }
        public string ClientSecret { get; set; }
        public string RedirectUri { get; set; }
        public string AuthorisationEndPoint { get; set; }
        public string TokenEndPoint { get; set; }
    }
}
