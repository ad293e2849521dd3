/*
 * Marks a property as required by reusing RequiredAttribute's validation unchanged.
 */
using System.ComponentModel.DataAnnotations;

namespace PRISATRO.IP.Service.Common.Helper
{
    public sealed class NotNullAttribute : RequiredAttribute
    {
        public NotNullAttribute()
        {
        }
    }
}
