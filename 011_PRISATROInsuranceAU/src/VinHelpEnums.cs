namespace PRISATRO.Insurance.AU
{
    /// <summary>
    /// Positions in VehicleUtility.VinHelpSecurityStrings, in the same order.
    /// </summary>
    public enum VinHelpSecurity
    {
        PassKey,
        AntiTheftDevice,
        None,
        Unknown,
        PassiveEngineImmobilizer,
        PassiveSentryKey,
        ActiveKeyless,
        ActiveAlarm,
        ImmobilizerKeylessAndAlarm,
        KeylessAndAlarm,
        SentryKeyKeylessAndAlarm,
        ImmobilizerAndKeyless,
        SentryKeyAndKeyless,
        ImmobilizerAndAlarm,
        Immobilizer,
        SentryKeyAndAlarm,
        Other
    }

    /// <summary>
    /// Positions in VehicleUtility.VinHelpAbsStrings, in the same order.
    /// </summary>
    public enum VinHelpAbs
    {
        NotAvail,
        FourWheelStandard,
        RearOnlyStandard,
        AbsStandard,
        FourWheelOptional,
        RearOnlyOptional,
        AbsOptional
    }

    /// <summary>
    /// Positions in VehicleUtility.VinHelpFuelTypeStrings (and VinHelpFuelTypeCodes), in the same order.
    /// </summary>
    public enum VinHelpFuelType
    {
        Gas,
        Gasoline,
        Diesel,
        Electric,
        Flexible,
        Ethanol,
        Methanol,
        NaturalGas,
        Propane,
        Hybrid
    }
}
