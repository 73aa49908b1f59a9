/*
 * Carries one long value as a plain public field with no change notification.
 */
namespace ContamBase
{
    public class IncreaseISQuotaViewModel
    {
        public long NewQuota;
    }
}
