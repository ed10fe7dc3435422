// Stand-in for Telerik UI for WPF: filter descriptors (Telerik.Windows.Data).
using System;
using System.Linq.Expressions;

namespace Telerik.Windows.Data
{
    public interface IFilterDescriptor
    {
        bool SatisfiesFilter(object item);
    }

    public enum FilterOperator { IsEqualTo, IsNotEqualTo, IsLessThan, IsLessThanOrEqualTo, IsGreaterThan, IsGreaterThanOrEqualTo, Contains, StartsWith, EndsWith }

    /// <summary>Compares the value at a member path (e.g. "IsoMetric.IsoNo") with a value.</summary>
    public class FilterDescriptor : IFilterDescriptor
    {
        public FilterDescriptor(string member, FilterOperator op, object value)
        {
            Member = member;
            Operator = op;
            Value = value;
        }

        public string Member { get; }
        public FilterOperator Operator { get; }
        public object Value { get; }

        public bool SatisfiesFilter(object item)
        {
            object current = item;
            foreach (string part in Member.Split('.'))
                current = current?.GetType().GetProperty(part)?.GetValue(current);
            string left = Convert.ToString(current), right = Convert.ToString(Value);
            int order = current is IComparable c && Value != null && current.GetType() == Value.GetType() ? c.CompareTo(Value) : string.CompareOrdinal(left, right);
            switch (Operator)
            {
                case FilterOperator.IsEqualTo: return Equals(current, Value) || (current != null && left == right);
                case FilterOperator.IsNotEqualTo: return !(Equals(current, Value) || (current != null && left == right));
                case FilterOperator.IsLessThan: return order < 0;
                case FilterOperator.IsLessThanOrEqualTo: return order <= 0;
                case FilterOperator.IsGreaterThan: return order > 0;
                case FilterOperator.IsGreaterThanOrEqualTo: return order >= 0;
                case FilterOperator.Contains: return left.Contains(right);
                case FilterOperator.StartsWith: return left.StartsWith(right);
                default: return left.EndsWith(right);
            }
        }
    }

    public class FilterDescriptor<T> : IFilterDescriptor
    {
        private Expression<Func<T, bool>> filteringExpression;
        private Func<T, bool> predicate;

        // Compiled once here, not for every row the filter tests.
        public Expression<Func<T, bool>> FilteringExpression
        {
            get { return filteringExpression; }
            set { filteringExpression = value; predicate = value?.Compile(); }
        }

        public bool SatisfiesFilter(object item) => predicate == null || (item is T t && predicate(t));
    }
}
