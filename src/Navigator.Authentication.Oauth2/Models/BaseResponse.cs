/*
 * Declares an empty generic response type with no members.
 */
namespace Navigator.Authentication.Oauth2.Models
{
    public class BaseResponse<T>
    {
    }
}
