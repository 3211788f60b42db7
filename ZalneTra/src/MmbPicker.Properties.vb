Imports PrivoVex
Imports PrivoVex.Enums
Imports DevExpress.XtraGrid.Views.Base
Imports ZalneTra.SharedMethods

Partial Public Class MmbPicker
    Inherits DevExpress.XtraEditors.XtraForm

    'return the chosen sort order
    Public Property SortOrder() As SortOrderEnum
        Get
            ' Returns the stored value as it is; the getter has no fallback or default of its own.
            Return mSortOrder
        End Get
        Set(ByVal value As SortOrderEnum)
            ' The value is stored unchecked, so a SortOrderEnum value outside the named members is
            ' kept as given.
            mSortOrder = value
        End Set
    End Property

    'return the re
    Public Property re() As PrivoVex
        Get
            ' Whatever was last assigned is returned; it stays Nothing until a caller sets it.
            Return mRe
        End Get
        Set(ByVal value As PrivoVex)
            ' Set this before assigning cInp, because the cInp setter calls SetupVerify on it and
            ' fails while it is still Nothing.
            mRe = value
        End Set
    End Property

    'return the Quote Type
    Public Property qt() As PrivoVex.Enums.QuoteType
        Get
            Return mQt
        End Get
        Set(ByVal value As PrivoVex.Enums.QuoteType)
            ' Stored without validation, like SortOrder and re.
            mQt = value
        End Set
    End Property

#Region "Ordering"
#End Region

    ''' <summary>
    ''' Reading this property has side effects: it writes the current choices into po.ci before
    ''' returning that same object. Writing it loads the given inputs into po.ci and refreshes the
    ''' cached choices from the result.
    ''' </summary>
    Public Property cInp() As PrivoVex.Inputs
        Get
            ' Mmb is overwritten on every read, so a change made directly to po.ci.Mmb does not
            ' survive the next get.
            po.ci.Mmb = cMmbChosen
            ' Only one of Mlb or BenefitPeriod is written back. For example, with BenefitPeriod at
            ' UseMLB, Mlb becomes cMlbChosen and BenefitPeriod stays as it is. With any other
            ' period, BenefitPeriod becomes cBenefitPeriodChosen and Mlb is left alone. If
            ' cBenefitPeriodChosen is UseMLB, the following read takes the first branch and also
            ' applies cMlbChosen.
            If po.ci.BenefitPeriod = PrivoVex.Enums.BenefitPeriod.UseMLB Then
                po.ci.Mlb = cMlbChosen
            Else
                po.ci.BenefitPeriod = cBenefitPeriodChosen
            End If
            Return po.ci
        End Get
        Set(ByVal value As PrivoVex.Inputs)
            ' The values are copied into the existing po.ci rather than replacing it, so po.ci
            ' keeps pointing to the same object.
            po.ci.Copy(value)
            ' SetupVerify runs before the cached choices are read back, so they come from po.ci
            ' after that call and not straight from value.
            re.SetupVerify(po.ci)
            ' Only one of cMlbChosen or cBenefitPeriodChosen is refreshed here. The other keeps
            ' whatever it held before, which can matter if the benefit period later changes
            ' branch.
            cMmbChosen = po.ci.Mmb
            If po.ci.BenefitPeriod = PrivoVex.Enums.BenefitPeriod.UseMLB Then
                cMlbChosen = po.ci.Mlb
            Else
                cBenefitPeriodChosen = po.ci.BenefitPeriod
            End If
        End Set
    End Property
End Class
