/*
 * Defines cException and four subclasses that turn ZenlelixGo error codes into typed exceptions
 * with readable messages. cException records an eExceptionType: GENERIC when it wraps another
 * exception and ENGINE for every subclass. Each code-based subclass maps an integer code to its
 * own eType enum in a factory method. It then looks up the message in a static Details array by
 * the enum's ordinal, so enum order and array order must stay aligned. Messages built through the
 * three-argument constructor read "caption: details", for example "ZenlelixGo Error: Fatal error
 * 7".
 */
using ServiceWire;
using System;

namespace ZENLELIX.SAPFire
{
  public class cException : Exception
  {
    public enum eExceptionType
    {
      GENERIC,
      NULL_ARGUMENT,
      CALLBACK,
      ENGINE
    }

    /// <summary>
    /// Set only by the constructors and exposed read-only through ExceptionType.
    /// </summary>
    private eExceptionType mExceptionType;

    public eExceptionType ExceptionType
    {
      get { return mExceptionType; }
    }

    /// <summary>
    /// Copies the inner exception's message and keeps it as InnerException; a null inner throws
    /// NullReferenceException, since inner.Message is read in the base call.
    /// </summary>
    internal cException(Exception inner) : base(inner.Message, inner)
    {
      mExceptionType = eExceptionType.GENERIC;
    }

    /// <summary>
    /// Takes the message as is, without the caption prefix the protected constructor adds.
    /// </summary>
    internal cException(eExceptionType type, string message) : base(message)
    {
      mExceptionType = type;
    }

    /// <summary>
    /// Joins caption and details with ": "; all four ENGINE subclasses build their messages through
    /// this constructor.
    /// </summary>
    protected cException(eExceptionType type, string caption, string details) : base(caption + ": " + details)
    {
      mExceptionType = type;
    }
  }

  public partial class cFatalException : cException
  {
    #region Internal Methods

    /// <summary>
    /// Any integer is accepted; the code appears only in the message text and is not mapped to a
    /// type.
    /// </summary>
    internal static cFatalException CreateFromCode(int inError)
    {
      return new cFatalException(inError);
    }

    #endregion

    protected cFatalException(int inError) : base(eExceptionType.ENGINE, "ZenlelixGo Error", "Fatal error " + inError)
    {
    }
  }

  public partial class cCaseException : cException
  {
    public enum eType
    {
      AlreadyDefined,
      ExistCase,
      PrereqCase,
      LoadAssNumber,
      LoadAssType,
      LoadAssOther,
      Damping,
      Displacement,
      Parameter,
      StageNumber,
      ElemType,
      ElemNumber,
      Handle,
      NoResults,
      FirstStep,
      SecondStep,
      Virtual,
      TypeRequest,
      Other
    }

    /// <summary>
    /// Indexed by (int)eType, so entry n describes the nth enum member; 19 strings match 19
    /// members, and a member added without a string here makes the constructor throw
    /// IndexOutOfRangeException.
    /// </summary>
    private static readonly string[] Details = new string[19]
    {
      "Case already defined (currently OK)",
      "Bad existing case name",
      "Prerequisite cases not yet defined",
      "Bad load assignment number for jCase",
      "Illegal load assignment type for jCase type",
      "Error in load assignment parameters",
      "Illegal damping type for case type",
      "Error in monitored displacement",
      "Illegal parameter(s)",
      "Illegal stage number",
      "Invalid element type",
      "Invalid element number",
      "Invalid Case handle jCase",
      "No results available for requested case",
      "Invalid first step number for request",
      "Invalid second step number for request",
      "Virtual case is not linear and single-valued",
      "Invalid Request type",
      "Other, unspecified error"
    };

    #region Private Fields

    private eType mType;

    #endregion

    #region Public Properties

    public eType Type
    {
      get { return mType; }
    }

    #endregion

    #region Internal Methods

    /// <summary>
    /// Compares inError against the cConstant codes in order and takes the first match; a code
    /// matching none becomes Other, the same result as ErrorCaseOther.
    /// </summary>
    internal static cCaseException CreateFromCaseCode(int inError)
    {
      cCaseException pException;

      if (inError == cConstant.ErrorCaseAlreadyDefined)
      {
        pException = new cCaseException(eType.AlreadyDefined);
      }
      else if (inError == cConstant.ErrorCaseExistCase)
      {
        pException = new cCaseException(eType.ExistCase);
      }
      else if (inError == cConstant.ErrorCasePrereqCase)
      {
        pException = new cCaseException(eType.PrereqCase);
      }
      else if (inError == cConstant.ErrorCaseLoadAssNumber)
      {
        pException = new cCaseException(eType.LoadAssNumber);
      }
      else if (inError == cConstant.ErrorCaseLoadAssType)
      {
        pException = new cCaseException(eType.LoadAssType);
      }
      else if (inError == cConstant.ErrorCaseLoadAssOther)
      {
        pException = new cCaseException(eType.LoadAssOther);
      }
      else if (inError == cConstant.ErrorCaseDamping)
      {
        pException = new cCaseException(eType.Damping);
      }
      else if (inError == cConstant.ErrorCaseDisplacement)
      {
        pException = new cCaseException(eType.Displacement);
      }
      else if (inError == cConstant.ErrorCaseParameter)
      {
        pException = new cCaseException(eType.Parameter);
      }
      else if (inError == cConstant.ErrorCaseStageNumber)
      {
        pException = new cCaseException(eType.StageNumber);
      }
      else if (inError == cConstant.ErrorCaseElemType)
      {
        pException = new cCaseException(eType.ElemType);
      }
      else if (inError == cConstant.ErrorCaseElemNumber)
      {
        pException = new cCaseException(eType.ElemNumber);
      }
      else if (inError == cConstant.ErrorCaseHandle)
      {
        pException = new cCaseException(eType.Handle);
      }
      else if (inError == cConstant.ErrorNoResults)
      {
        pException = new cCaseException(eType.NoResults);
      }
      else if (inError == cConstant.ErrorFirstStep)
      {
        pException = new cCaseException(eType.FirstStep);
      }
      else if (inError == cConstant.ErrorSecondStep)
      {
        pException = new cCaseException(eType.SecondStep);
      }
      else if (inError == cConstant.ErrorVirtual)
      {
        pException = new cCaseException(eType.Virtual);
      }
      else if (inError == cConstant.ErrorTypeRequest)
      {
        pException = new cCaseException(eType.TypeRequest);
      }
      else if (inError == cConstant.ErrorCaseOther)
      {
        pException = new cCaseException(eType.Other);
      }
      else
      {
        pException = new cCaseException(eType.Other);
      }

      return pException;
    }

    #endregion

    /// <summary>
    /// Message is "ZenlelixGo Error: " plus the Details entry, e.g. eType.Handle at ordinal 12
    /// gives "ZenlelixGo Error: Invalid Case handle jCase".
    /// </summary>
    protected cCaseException(eType type) : base(eExceptionType.ENGINE, "ZenlelixGo Error", Details[(int) type])
    {
      mType = type;
    }
  }

  public partial class cRequestException : cException
  {
    public enum eType
    {
      ResultIndex,
      CaseType,
      CaseNumber,
      FirstStep,
      SecondStep,
      Instance,
      Recursive,
      Accel,
      Nllink,
      Virtual,
      LoadType,
      LoadNumber,
      NoParticipation,
      Multiple,
      Other
    }

    /// <summary>
    /// Same ordinal lookup as in cCaseException, with 15 strings for 15 members; Multiple's entry
    /// is used only when the type constructor gets Multiple, which neither factory method passes.
    /// </summary>
    private static readonly string[] Details = new string[15]
    {
      "Invalid index in i2ResultRequest or i2CombassComb",
      "Illegal case type in kTypeRequest",
      "Illegal case number in jCaseRequest or jCaseCombass",
      "Illegal first step in j1StepRequest or j1StepCombass",
      "Illegal second step in j2StepRequest or j2StepCombass",
      "Multiple multiple-instance cases in a Combo",
      "Combo recursively calls itself",
      "Acceleration load not supported",
      "Nllink DOF is linear",
      "Virtual case is not linear and single-valued",
      "Illegal load type in kLoadRequest",
      "Illegal load number in jLoadRequest",
      "Participation factors not available",
      "Multiple errors",
      "Other error"
    };

    #region

    /// <summary>
    /// Defaults to Multiple, and the string constructor leaves it there, so an exception built from
    /// an error array reports Multiple even when only one request failed.
    /// </summary>
    private eType mType = eType.Multiple;

    #endregion

    #region Public Properties

    public eType Type
    {
      get { return mType; }
    }

    #endregion

    #region Internal Methods

    /// <summary>
    /// Walks iaError, skips zeros and adds one newline-terminated line per nonzero code, numbered
    /// from 1: {0, 3, 42} gives "Request 2: Illegal case number in jCaseRequest or jCaseCombass"
    /// and "Request 3: Other error". Codes 1 to 13 map to the member at ordinal code minus 1, and
    /// every other value maps to Other. An empty or all-zero array still returns an exception whose
    /// details part is empty.
    /// </summary>
    internal static cRequestException CreateFromRequestCode(int[] iaError)
    {
      eType leType;
      int i;
      // 5000 is only the starting capacity; the builder grows if more text is appended.
      System.Text.StringBuilder lsbText = new System.Text.StringBuilder(5000);

      for (i = 0; i < iaError.Length; i++)
      {
        switch (iaError[i])
        {
          // A zero entry means that request has no error, and continue skips the append below, so
          // it adds no line.
          case 0:
            continue;

          case 1:
            leType = eType.ResultIndex;
            break;

          case 2:
            leType = eType.CaseType;
            break;

          case 3:
            leType = eType.CaseNumber;
            break;

          case 4:
            leType = eType.FirstStep;
            break;

          case 5:
            leType = eType.SecondStep;
            break;

          case 6:
            leType = eType.Instance;
            break;

          case 7:
            leType = eType.Recursive;
            break;

          case 8:
            leType = eType.Accel;
            break;

          case 9:
            leType = eType.Nllink;
            break;

          case 10:
            leType = eType.Virtual;
            break;

          case 11:
            leType = eType.LoadType;
            break;

          case 12:
            leType = eType.LoadNumber;
            break;

          case 13:
            leType = eType.NoParticipation;
            break;

          default:
            leType = eType.Other;
            break;
        }

        lsbText.Append("Request ");
        lsbText.Append(i + 1);
        lsbText.Append(": ");
        lsbText.Append(Details[(int) leType]);
        lsbText.Append("\n");
      }

      return new cRequestException(lsbText.ToString());
    }

    /// <summary>
    /// Single-code version: 1 to 13 select ordinals 0 to 12, while 99, 0 and any other value all
    /// give Other; the message holds just that entry, with no request number.
    /// </summary>
    internal static cRequestException CreateFromRequestCode(int inError)
    {
      cRequestException pException;

      if (inError == 1)
      {
        pException = new cRequestException(eType.ResultIndex);
      }
      else if (inError == 2)
      {
        pException = new cRequestException(eType.CaseType);
      }
      else if (inError == 3)
      {
        pException = new cRequestException(eType.CaseNumber);
      }
      else if (inError == 4)
      {
        pException = new cRequestException(eType.FirstStep);
      }
      else if (inError == 5)
      {
        pException = new cRequestException(eType.SecondStep);
      }
      else if (inError == 6)
      {
        pException = new cRequestException(eType.Instance);
      }
      else if (inError == 7)
      {
        pException = new cRequestException(eType.Recursive);
      }
      else if (inError == 8)
      {
        pException = new cRequestException(eType.Accel);
      }
      else if (inError == 9)
      {
        pException = new cRequestException(eType.Nllink);
      }
      else if (inError == 10)
      {
        pException = new cRequestException(eType.Virtual);
      }
      else if (inError == 11)
      {
        pException = new cRequestException(eType.LoadType);
      }
      else if (inError == 12)
      {
        pException = new cRequestException(eType.LoadNumber);
      }
      else if (inError == 13)
      {
        pException = new cRequestException(eType.NoParticipation);
      }
      else if (inError == 99)
      {
        pException = new cRequestException(eType.Other);
      }
      else
      {
        pException = new cRequestException(eType.Other);
      }

      return pException;
    }

    #endregion

    #region Protected Constructors

    protected cRequestException(eType type) : base(eExceptionType.ENGINE, "ZenlelixGo Error", Details[(int) type])
    {
      mType = type;
    }

    /// <summary>
    /// mType is not assigned here, so it keeps its Multiple default.
    /// </summary>
    protected cRequestException(string details) : base(eExceptionType.ENGINE, "ZenlelixGo Error", details)
    {
    }

    #endregion
  }

  public partial class cElementException : cException
  {
    public enum eType
    {
      Dimension,
      Type,
      Number,
      Resp,
      LocIndex,
      LocValue,
      HingeIndex,
      HingeValue,
      JointIndex,
      Joint,
      Other
    }

    /// <summary>
    /// Ordinal lookup again: 11 strings for 11 members, kept in enum order.
    /// </summary>
    private static readonly string[] Details = new string[11]
    {
      "nLoc, nResult, nElem, or nRequest <= 0",
      "Invalid element type in kElem",
      "Invalid element number in jElem",
      "Invalid kResp type in kResp",
      "Invalid index in i2LocElem",
      "Illegal value in rLoc",
      "Invalid index in i2HingeElem",
      "Illegal hinge number in jHinge",
      "Invalid index in i2JointElem",
      "Invalid joint number in jJoint",
      "Other error"
    };

    #region

    private eType mType;

    #endregion

    #region Public Properties

    public eType Type
    {
      get { return mType; }
    }

    #endregion

    #region Internal Methods

    /// <summary>
    /// -1 maps to Dimension, and 1 to 9 map to the members at those ordinals, e.g. 4 gives LocIndex
    /// and "Invalid index in i2LocElem"; 0, 99 and all other codes give Other.
    /// </summary>
    internal static cElementException CreateFromElementCode(int inError)
    {
      cElementException pException;

      if (inError == -1)
      {
        pException = new cElementException(eType.Dimension);
      }
      else if (inError == 1)
      {
        pException = new cElementException(eType.Type);
      }
      else if (inError == 2)
      {
        pException = new cElementException(eType.Number);
      }
      else if (inError == 3)
      {
        pException = new cElementException(eType.Resp);
      }
      else if (inError == 4)
      {
        pException = new cElementException(eType.LocIndex);
      }
      else if (inError == 5)
      {
        pException = new cElementException(eType.LocValue);
      }
      else if (inError == 6)
      {
        pException = new cElementException(eType.HingeIndex);
      }
      else if (inError == 7)
      {
        pException = new cElementException(eType.HingeValue);
      }
      else if (inError == 8)
      {
        pException = new cElementException(eType.JointIndex);
      }
      else if (inError == 9)
      {
        pException = new cElementException(eType.Joint);
      }
      else if (inError == 99)
      {
        pException = new cElementException(eType.Other);
      }
      else
      {
        pException = new cElementException(eType.Other);
      }

      return pException;
    }

    #endregion

    /// <summary>
    /// Details is read in the base-call argument before mType is set, so an out-of-range type
    /// throws before the object exists.
    /// </summary>
    protected cElementException(eType type) : base(eExceptionType.ENGINE, "ZenlelixGo Error", Details[(int) type])
    {
      mType = type;
    }
  }
}
