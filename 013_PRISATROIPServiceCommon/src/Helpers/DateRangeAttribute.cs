using System;
using System.ComponentModel.DataAnnotations;

namespace PRISATRO.IP.Service.Common.Helpers
{
    /// <summary>
    /// Passes only when the date falls between FirstDateYears and SecondDateYears years before now,
    /// both ends inclusive.
    /// </summary>
    public class DateRangeAttribute : ValidationAttribute
    {
        public DateRangeAttribute()
        {
            // With the defaults, someone born today passes only if aged 18 to 65, measured to the
            // current time of day.
            FirstDateYears = 65; //Start Date
            SecondDateYears = 18; //Current Date
        }

        public int FirstDateYears { get; set; }

        public int SecondDateYears { get; set; }

        /// <summary>
        /// Determines whether the specified model is valid. Overridden Method
        /// </summary>
        /// <param name="value">The value such as date of birth</param>
        public override bool IsValid(object value)
        {
            //Parse the date of birth
            DateTime dob = DateTime.Parse(value.ToString());

            //If the age is between 65 and 18 years
            if (dob >= DateTime.Now.AddYears(-FirstDateYears) &&
                dob <= DateTime.Now.AddYears(-SecondDateYears))
            {
                return true;
            }
            else
            {
                return false;
            }
        }
    }
}
