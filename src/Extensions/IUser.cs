/*
 * Defines the user contract that User implements: identity and staff numbers, shift times,
 * session, licence and token values, all readable and writable strings except the LoggedIn flag.
 */
namespace Extensions
{
    public interface IUser
    {
        string BranchNo { get; set; }
        string CompanyNo { get; set; }
        string StaffRecord { get; set; }
        string StaffNo { get; set; }

        string PrivilegeRecord { get; set; }
        bool LoggedIn { get; set; }
        string ShiftStartTime { get; set; }
        string ShiftEndTime { get; set; }

        string Licence { get; set; }

        string GlobalSessionId { get; set; }

        string LoginDate { get; set; }

        string StaffName { get; set; }

        string Email { get; set; }

        string Token { get; set; }
    }
}
