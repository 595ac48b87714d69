// Stand-in written from the project's callers (022 Events.aspx.cs and the XpoDataSource criteria of 022/023):
// criteria built from BinaryOperator and joined with & or parsed from strings such as "[EventID] = ?" and
// "[Active] = True And [PublishEvent] = True". Fit tells whether an object meets them; ToSql writes them as a
// WHERE clause whose every value is a parameter.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Text.RegularExpressions;

namespace DevExpress.Data.Filtering
{
    public abstract class CriteriaOperator
    {
        /// <summary>
        /// Fit is not a member of the library's CriteriaOperator, which evaluates criteria through
        /// ExpressionEvaluator. Here each operator tests the object itself.
        /// </summary>
        public abstract bool Fit(object obj);

        internal abstract string ToSql(List<object> values);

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

        // Comparisons of a [Property] with a value (? takes the next parameter; True, False, numbers and
        // 'text' stand for themselves), joined with And and Or and grouped with parentheses.
        public static CriteriaOperator Parse(string criteria, params object[] parameters)
        {
            if (string.IsNullOrWhiteSpace(criteria)) return null;
            // This grammar takes only a [Property] compared with a value. The library's parser
            // also reads functions, Not, Is Null, In, Between and arithmetic; here each of these
            // throws a FormatException at the first token that is not a [Property] or a comparison
            // sign.
            var parser = new Parser(criteria, parameters ?? new object[0]);
            CriteriaOperator result = parser.Or();
            if (parser.Peek() != null) throw new FormatException("Unexpected '" + parser.Peek() + "' in criteria: " + criteria);
            return result;
        }

        class Parser
        {
            static readonly Regex Token = new Regex(@"\s*(\[[^\]]+\]|'(?:[^']|'')*'|<>|>=|<=|[=<>()?]|[^\s=<>()?\[']+)");
            readonly List<string> tokens;
            readonly object[] parameters;
            int position, parameter;

            public Parser(string text, object[] parameters)
            {
                tokens = Token.Matches(text).Cast<Match>().Select(m => m.Groups[1].Value).ToList();
                this.parameters = parameters;
            }

            public string Peek() => position < tokens.Count ? tokens[position] : null;

            string Next() => position < tokens.Count ? tokens[position++] : throw new FormatException("The criteria end too soon.");

            bool Take(string word)
            {
                if (!string.Equals(Peek(), word, StringComparison.OrdinalIgnoreCase)) return false;
                position++;
                return true;
            }

            public CriteriaOperator Or()
            {
                CriteriaOperator result = And();
                while (Take("Or")) result = new GroupOperator(GroupOperatorType.Or, result, And());
                return result;
            }

            CriteriaOperator And()
            {
                CriteriaOperator result = Comparison();
                while (Take("And")) result = new GroupOperator(GroupOperatorType.And, result, Comparison());
                return result;
            }

            CriteriaOperator Comparison()
            {
                if (Take("("))
                {
                    CriteriaOperator inner = Or();
                    if (!Take(")")) throw new FormatException("A ')' is missing in the criteria.");
                    return inner;
                }
                string property = Next();
                if (!property.StartsWith("[")) throw new FormatException("A comparison starts with a [Property], not '" + property + "'.");
                BinaryOperatorType type;
                switch (Next())
                {
                    case "=": type = BinaryOperatorType.Equal; break;
                    case "<>": type = BinaryOperatorType.NotEqual; break;
                    case ">": type = BinaryOperatorType.Greater; break;
                    case ">=": type = BinaryOperatorType.GreaterOrEqual; break;
                    case "<": type = BinaryOperatorType.Less; break;
                    case "<=": type = BinaryOperatorType.LessOrEqual; break;
                    default: throw new FormatException("Unknown comparison after " + property + ".");
                }
                return new BinaryOperator(property.Substring(1, property.Length - 2), Value(Next()), type);
            }

            object Value(string token)
            {
                if (token == "?")
                {
                    if (parameter >= parameters.Length) throw new FormatException("The criteria have more ? than parameters.");
                    return parameters[parameter++];
                }
                if (token.StartsWith("'")) return token.Substring(1, token.Length - 2).Replace("''", "'");
                if (string.Equals(token, "True", StringComparison.OrdinalIgnoreCase)) return true;
                if (string.Equals(token, "False", StringComparison.OrdinalIgnoreCase)) return false;
                if (int.TryParse(token, NumberStyles.Integer, CultureInfo.InvariantCulture, out int whole)) return whole;
                return decimal.Parse(token, NumberStyles.Number, CultureInfo.InvariantCulture);
            }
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

        internal override string ToSql(List<object> values) =>
            "(" + string.Join(OperatorType == GroupOperatorType.And ? " AND " : " OR ", Operands.Select(o => o.ToSql(values))) + ")";

        public override string ToString() =>
            "(" + string.Join(OperatorType == GroupOperatorType.And ? " And " : " Or ", Operands) + ")";
    }

    public enum BinaryOperatorType { Equal, NotEqual, Greater, GreaterOrEqual, Less, LessOrEqual }

    public class BinaryOperator : CriteriaOperator
    {
        static readonly string[] Symbols = { "=", "<>", ">", ">=", "<", "<=" };

        public BinaryOperator(string propertyName, object value) : this(propertyName, value, BinaryOperatorType.Equal) { }

        public BinaryOperator(string propertyName, object value, BinaryOperatorType operatorType)
        {
            PropertyName = propertyName;
            Value = value;
            OperatorType = operatorType;
        }

        public string PropertyName { get; }
        public object Value { get; }
        public BinaryOperatorType OperatorType { get; }

        public override bool Fit(object obj)
        {
            var property = obj.GetType().GetProperty(PropertyName);
            object actual = property != null ? property.GetValue(obj) : obj.GetType().GetField(PropertyName)?.GetValue(obj);
            object expected = Value;
            if (actual is IConvertible && expected is IConvertible && actual.GetType() != expected.GetType())
                expected = Convert.ChangeType(expected, actual.GetType(), CultureInfo.InvariantCulture);
            if (actual == null || expected == null)
                return OperatorType == BinaryOperatorType.Equal ? actual == expected
                    : OperatorType == BinaryOperatorType.NotEqual && actual != expected;
            int order = Comparer.Default.Compare(actual, expected);
            switch (OperatorType)
            {
                case BinaryOperatorType.Equal: return order == 0;
                case BinaryOperatorType.NotEqual: return order != 0;
                case BinaryOperatorType.Greater: return order > 0;
                case BinaryOperatorType.GreaterOrEqual: return order >= 0;
                case BinaryOperatorType.Less: return order < 0;
                default: return order <= 0;
            }
        }

        internal override string ToSql(List<object> values)
        {
            if (Value == null && OperatorType == BinaryOperatorType.Equal) return "[" + PropertyName + "] IS NULL";
            if (Value == null && OperatorType == BinaryOperatorType.NotEqual) return "[" + PropertyName + "] IS NOT NULL";
            values.Add(Value);
            return "[" + PropertyName + "] " + Symbols[(int)OperatorType] + " @p" + (values.Count - 1);
        }

        /// <summary>
        /// Values are written as they are, so a string appears without quotes and the text may not
        /// parse back. The library's ToString writes literals such as 'x'.
        /// </summary>
        public override string ToString() => "[" + PropertyName + "] " + Symbols[(int)OperatorType] + " " + Convert.ToString(Value);
    }
}
