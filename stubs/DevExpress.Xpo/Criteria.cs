// Stand-in written from the project's callers (022 Events.aspx.cs): criteria built from
// BinaryOperator and joined with &; Fit tells whether an object meets them.
using System;
using System.Collections.Generic;
using System.Linq;

namespace DevExpress.Data.Filtering
{
    public abstract class CriteriaOperator
    {
        public abstract bool Fit(object obj);

        public static CriteriaOperator operator &(CriteriaOperator left, CriteriaOperator right)
        {
            if (ReferenceEquals(left, null)) return right;
            if (ReferenceEquals(right, null)) return left;
            return new GroupOperator(GroupOperatorType.And, left, right);
        }

        public static CriteriaOperator operator |(CriteriaOperator left, CriteriaOperator right)
        {
            if (ReferenceEquals(left, null)) return right;
            if (ReferenceEquals(right, null)) return left;
            return new GroupOperator(GroupOperatorType.Or, left, right);
        }
    }

    public enum GroupOperatorType { And, Or }

    public class GroupOperator : CriteriaOperator
    {
        public GroupOperator(GroupOperatorType operatorType, params CriteriaOperator[] operands)
        {
            OperatorType = operatorType;
            Operands = new List<CriteriaOperator>(operands);
        }

        public GroupOperatorType OperatorType { get; }
        public List<CriteriaOperator> Operands { get; }

        public override bool Fit(object obj) =>
            OperatorType == GroupOperatorType.And ? Operands.All(o => o.Fit(obj)) : Operands.Any(o => o.Fit(obj));

        public override string ToString() =>
            "(" + string.Join(OperatorType == GroupOperatorType.And ? " And " : " Or ", Operands) + ")";
    }

    public class BinaryOperator : CriteriaOperator
    {
        public BinaryOperator(string propertyName, object value)
        {
            PropertyName = propertyName;
            Value = value;
        }

        public string PropertyName { get; }
        public object Value { get; }

        public override bool Fit(object obj)
        {
            var property = obj.GetType().GetProperty(PropertyName);
            object actual = property != null ? property.GetValue(obj) : obj.GetType().GetField(PropertyName)?.GetValue(obj);
            if (actual == null || Value == null) return actual == null && Value == null;
            if (actual is IConvertible && Value is IConvertible && actual.GetType() != Value.GetType())
                return Equals(actual, Convert.ChangeType(Value, actual.GetType()));
            return Equals(actual, Value);
        }

        public override string ToString() => "[" + PropertyName + "] = " + Convert.ToString(Value);
    }
}
