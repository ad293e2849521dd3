/*
 * Defines shared enums for time units, yes/no/blank answers, search and sort options, rating
 * choices, two-factor notification channels and SR-22 reasons. It also holds demographic enums
 * (gender, marital status, relation to the insured) and employment enums (employment status,
 * education level). Every value is implicit and follows declaration order, so reordering or
 * inserting members changes any stored integer. Only EducationLevel carries Description strings,
 * and several of them differ from the member names.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;

//****************************************************************************************************
namespace PRISATRO.Utilities
{
    //****************************************************************************************************
    #region Duration
    /// <summary>
    /// Duration enumerator
    /// </summary>
    public enum Duration
    {
        /// <summary>
        /// Units run from largest to smallest, with Years as 0.
        /// </summary>
        Years,
        Months,
        Days,
        Hours,
        Minutes,
        Seconds,
        Milliseconds
    };
    #endregion
    //---------------------------------------------------------------------------
    /// <summary>
    /// YesNoBlank enumerator
    /// </summary>
    public enum YesNoBlank
    {
        /// <summary>
        /// Blank is 0, so default(YesNoBlank) is Blank rather than No.
        /// </summary>
        Blank,
        No,
        Yes
    }
    //---------------------------------------------------------------------------
    /// <summary>
    /// Search types
    /// </summary>
    public enum SearchType
    {
        StartsWith,
        EndsWith,
        ExactMatch,
        AnyPart 
    }
    //---------------------------------------------------------------------------
    /// <summary>
    /// Sort order
    /// </summary>
    public enum SortOrder
    {
        /// <summary>
        /// Ascending is 0 and therefore the default.
        /// </summary>
        Ascending,
        Descending
    }
    //---------------------------------------------------------------------------
    /// <summary>
    /// Rate options
    /// </summary>
    public enum RateOption
    {
        /// <summary>
        /// Assumed is 0 and the default; DontRate is 2.
        /// </summary>
        Assumed,
        Full,
        DontRate
    }
    //---------------------------------------------------------------------------
    /// <summary>
    /// Two factor authentication notification types
    /// </summary>
    public enum TwoFactorNotificationType
    {
        Text,
        Call,
        /// <summary>
        /// None comes last with value 2, so default(TwoFactorNotificationType) is Text, not None.
        /// </summary>
        None
    }
    //---------------------------------------------------------------------------
    /// <summary>
    /// SR-22 reasons
    /// </summary>
    public enum SR22Reason
    {
        NoInsurance,
        AccidentWithDeath,
        AccidentNoInsurance,
        MultipleRecklessMajorRelated,
        AlcoholDrugRelated,
        MandatoryInsuranceSupervision,
        EmancipatedMinor,
        Other,
        /// <summary>
        /// Blank is last with value 8, unlike YesNoBlank where it is 0, so default(SR22Reason) is
        /// NoInsurance.
        /// </summary>
        Blank
    }
    //****************************************************************************************************
    #region Demographic-related enumerations
    #region Gender
    /// <summary>
    /// Gender enum
    /// </summary>
    public enum Gender
    {
        /// <summary>
        /// Male is 0, so an unset Gender reads as Male.
        /// </summary>
        Male,
        Female
    }
    #endregion
    #region Maritals
    /// <summary>
    /// Marital status enum
    /// </summary>
    public enum Maritals
    {
        /// <summary>
        /// Married is 0, so an unset marital status reads as Married.
        /// </summary>
        Married,
        Single,
        Divorced,
        Widowed,
        Separated,
        DomesticPartner,
        CommonLaw
    }
    #endregion
    #region Relation to Insured
    /// <summary>
    /// Relation to driver enum
    /// </summary>
    public enum Relation
    {
        Insured,
        Spouse,
        Child,
        OtherRelated,
        OtherNonRelated,
        /// <summary>
        /// Parent comes last with value 5, after the non-related entry, so member order does not
        /// group related kinds together.
        /// </summary>
        Parent
    }
    #endregion
    #endregion
    //****************************************************************************************************
    #region Employment-related enumerations
    #region Employment
    /// <summary>
    /// Employment enum
    /// </summary>
    public enum Employment
    {
        /// <summary>
        /// Employed is 0 and the default.
        /// </summary>
        Employed,
        Unemployed,
        Military,
        Retired,
        Student,
        HomeMaker,
        SelfEmployed
    }
    #endregion
    #region EducationLevel
    /// <summary>
    /// Employment education levels
    /// </summary>
    public enum EducationLevel
    {
        /// <summary>
        /// Code that matches on description text must use these strings. Several differ from the
        /// member name: DoctorateDegree is "Doctorate", MedicalDegree is "DoctorMedicine" and
        /// NoHighSchoolDiploma is "LessThanHighSchoolDiploma".
        /// </summary>
        [DescriptionAttribute("None")]
        None,
        [DescriptionAttribute("BachelorsDegree")]
        BachelorsDegree,
        [DescriptionAttribute("MastersDegree")]
        MastersDegree,
        [DescriptionAttribute("Doctorate")]
        DoctorateDegree,
        [DescriptionAttribute("DoctorMedicine")]
        MedicalDegree,
        [DescriptionAttribute("LawDegree")]
        LawDegree,
        [DescriptionAttribute("LessThanHighSchoolDiploma")]
        NoHighSchoolDiploma,
        /// <summary>
        /// HighSchoolDiploma is described as "HighSchool", so a lookup by description must use the
        /// shorter text.
        /// </summary>
        [DescriptionAttribute("HighSchool")]
        HighSchoolDiploma,
        [DescriptionAttribute("AssociatesDegree")]
        AssociatesDegree,
        [DescriptionAttribute("SomeCollegeNoDegree")]
        SomeCollege,
        /// <summary>
        /// VocationalDegree is described as "VocationalTechnical", and SomeCollege above as
        /// "SomeCollegeNoDegree".
        /// </summary>
        [DescriptionAttribute("VocationalTechnical")]
        VocationalDegree
    }
    #endregion
    #endregion

}
//****************************************************************************************************
