// Stand-in for the desktop UI-automation framework: the search properties of a control.
using System.Collections.Generic;
using System.Linq;

namespace Microsoft.VisualStudio.TestTools.UITesting
{
    public enum PropertyExpressionOperator
    {
        EqualTo,
        Contains,
    }

    public class PropertyExpression
    {
        public PropertyExpression(string propertyName, string propertyValue, PropertyExpressionOperator propertyOperator = PropertyExpressionOperator.EqualTo)
        {
            PropertyName = propertyName;
            PropertyValue = propertyValue;
            PropertyOperator = propertyOperator;
        }

        public string PropertyName { get; }
        public string PropertyValue { get; }
        public PropertyExpressionOperator PropertyOperator { get; }

        internal bool Matches(string actual) =>
            PropertyOperator == PropertyExpressionOperator.Contains ? actual?.Contains(PropertyValue) == true : actual == PropertyValue;

        public override string ToString() => PropertyName + (PropertyOperator == PropertyExpressionOperator.Contains ? " contains " : " = ") + PropertyValue;
    }

    public class PropertyExpressionCollection : List<PropertyExpression>
    {
        public string this[string propertyName]
        {
            get => this.LastOrDefault(p => p.PropertyName == propertyName)?.PropertyValue;
            set
            {
                RemoveAll(p => p.PropertyName == propertyName);
                Add(new PropertyExpression(propertyName, value));
            }
        }
    }
}
