namespace PRISATRO.IP.Service.Common
{
    public enum OwnerType
    {
        /// <summary>
        /// Explicit -1 so the next members start at 0: Agent 0, Policy 1, Company 2.
        /// </summary>
        None = -1,
        Agent, //Owner of the policy
        Policy, //Holder of the policy
        Company, //Company he works for
        Location, // Might have multiple directors working at different loctions, so the location at which the policy was signed
        Customer,
    }

    public enum ObjectType
    {
        DownloadSummary = 0,
        Email = 1,
        Form = 2,
       Image= 3,

        /// <summary>
        /// Shares its value with Image.
        /// </summary>
        Miscellaneous = 3,
        Letter =4,

        Logo = 5,
        Signature = 6,
        LetterTemplate = 7,
    }
}
