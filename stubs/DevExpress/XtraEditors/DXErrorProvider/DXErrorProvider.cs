// Stand-in for DevExpress DevExpress.XtraEditors.DXErrorProvider (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;

namespace DevExpress.XtraEditors.DXErrorProvider
{
	public enum ErrorType { None, Default, Information, Warning, Critical, User1, User2, User3, User4, User5, User6, User7, User8, User9 }
	public enum ValidationMode { Default, Auto, Manual }
	public enum ConditionOperator { None, Equals, NotEquals, Between, NotBetween, Less, Greater, GreaterOrEqual, LessOrEqual, BeginsWith, EndsWith, Contains, NotContains, Like, NotLike, IsBlank, IsNotBlank, AnyOf, NotAnyOf }

	public abstract class ValidationRuleBase
	{
		public string ErrorText { get; set; } = "";
		public ErrorType ErrorType { get; set; } = ErrorType.Default;
		public abstract bool Validate(Control control, object value);
	}

	/// <summary>Rule that compares the control's value with the condition.</summary>
	public class ConditionValidationRule : ValidationRuleBase
	{
		public ConditionValidationRule() { }
		public ConditionValidationRule(ConditionOperator op, object value1) { ConditionOperator = op; Value1 = value1; }
		public ConditionOperator ConditionOperator { get; set; }
		public object Value1 { get; set; }
		public object Value2 { get; set; }
		public bool CaseSensitive { get; set; }
		public override bool Validate(Control control, object value)
		{
			bool blank = value == null || value is DBNull || Convert.ToString(value).Trim().Length == 0;
			string s = Convert.ToString(value), v1 = Convert.ToString(Value1);
			var cmp = CaseSensitive ? StringComparison.Ordinal : StringComparison.OrdinalIgnoreCase;
			switch (ConditionOperator)
			{
				case ConditionOperator.IsBlank: return blank;
				case ConditionOperator.IsNotBlank: return !blank;
				case ConditionOperator.Equals: return string.Equals(s, v1, cmp);
				case ConditionOperator.NotEquals: return !string.Equals(s, v1, cmp);
				case ConditionOperator.BeginsWith: return s.StartsWith(v1, cmp);
				case ConditionOperator.EndsWith: return s.EndsWith(v1, cmp);
				case ConditionOperator.Contains: return s.IndexOf(v1, cmp) >= 0;
				case ConditionOperator.NotContains: return s.IndexOf(v1, cmp) < 0;
				// In this stub, every value passes for Between, NotBetween, Less, Greater,
				// GreaterOrEqual, LessOrEqual, Like, NotLike, AnyOf, NotAnyOf and None. DevExpress
				// evaluates those operators.
				default: return true;
			}
		}
	}

	/// <summary>Checks controls against their rules and shows an error icon beside a control that fails.</summary>
	public class DXValidationProvider : Component, ISupportInitialize
	{
		public void BeginInit() { }
		public void EndInit() { }
		readonly Dictionary<Control, ValidationRuleBase> rules = new Dictionary<Control, ValidationRuleBase>();
		readonly ErrorProvider errors = new ErrorProvider { BlinkStyle = ErrorBlinkStyle.NeverBlink };
		public DXValidationProvider() { }
		public DXValidationProvider(IContainer container) { container?.Add(this); }
		public ValidationMode ValidationMode { get; set; }
		public event ValidationFailedEventHandler ValidationFailed;
		public event ValidationSucceededEventHandler ValidationSucceeded;
		public void SetValidationRule(Control control, ValidationRuleBase rule)
		{
			if (control == null) return;
			if (rule == null) { rules.Remove(control); RemoveControlError(control); return; }
			if (!rules.ContainsKey(control)) control.Validating += (s, e) => { if (ValidationMode == ValidationMode.Auto) Validate(control); };
			rules[control] = rule;
		}
		static object ValueOf(Control c) => c is BaseEdit be ? be.EditValue : c.Text;
		public bool Validate(Control control)
		{
			if (!rules.TryGetValue(control, out var rule)) return true;
			if (rule.Validate(control, ValueOf(control)))
			{
				RemoveControlError(control);
				ValidationSucceeded?.Invoke(this, new ValidationSucceededEventArgs(control));
				return true;
			}
			errors.SetError(control, rule.ErrorText);
			ValidationFailed?.Invoke(this, new ValidationFailedEventArgs(control, rule.ErrorText, rule.ErrorType));
			return false;
		}
		public bool Validate() { bool ok = true; foreach (var c in new List<Control>(rules.Keys)) ok &= Validate(c); return ok; }
		public void RemoveControlError(Control control) { errors.SetError(control, ""); }
		protected override void Dispose(bool disposing) { if (disposing) errors.Dispose(); base.Dispose(disposing); }
	}
	public class ValidationFailedEventArgs : EventArgs
	{
		public ValidationFailedEventArgs(Control control, string errorText, ErrorType errorType) { InvalidControl = control; ErrorText = errorText; ErrorType = errorType; }
		public Control InvalidControl { get; }
		public string ErrorText { get; set; }
		public ErrorType ErrorType { get; set; }
	}
	public delegate void ValidationFailedEventHandler(object sender, ValidationFailedEventArgs e);
	public class ValidationSucceededEventArgs : EventArgs
	{
		public ValidationSucceededEventArgs(Control control) { ValidControl = control; }
		public Control ValidControl { get; }
	}
	public delegate void ValidationSucceededEventHandler(object sender, ValidationSucceededEventArgs e);
}
