Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class ns_utientryform_aspx
        Inherits Global.NS_UTIEntryForm

        ''' <summary>
        ''' Builds the stop-date box for row 3. It is a text input that the user cannot type into,
        ''' marked for the date picker and for the antibiotic group. It is stored in the page field
        ''' txtStop3 and returned to whatever inserts it into the control tree. DebuggerNonUserCode
        ''' makes the debugger step over this method.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStop3() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            ' The field is set before any attribute, so page code that reads txtStop3 after the
            ' tree is built gets this same instance. Without this assignment the field would stay
            ' Nothing, and any access to it would throw a NullReferenceException.
            txtStop3 = __ctrl
            ' SetAttribute through IAttributeAccessor writes straight into the control's attribute
            ' collection, so these values render on the tag exactly as written.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ' The ID matches the field name. The rendered id and the form name under which the
            ' posted value is read back both come from it, so client script and postback handling
            ' depend on it staying "txtStop3".
            __ctrl.ID = "txtStop3"
            ' A readonly input blocks typing but is still submitted with the form, so the date
            ' reaches the server. Its value has to be filled in by something other than the
            ' keyboard.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            ' The attribute holds two space-separated class names. clsDatePick marks the box as a
            ' date field, and clsAntiobio groups it with the other inputs of these rows, so any
            ' style or script keyed on either class applies here.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
            ' The width is relative to the containing element. For example, a 200px cell gives a
            ' 180px box.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the day-count box for row 3. It is an editable input that filters keystrokes and
        ''' caps its length, unlike the readonly date boxes beside it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtDays3() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtDays3 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtDays3"
            ' A keypress handler that returns false cancels the key, so whatever numOnly returns
            ' decides whether each typed character is kept. Text pasted into the box does not pass
            ' through this handler.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            ' MaxLength renders as the maxlength attribute, so the browser stops accepting input
            ' after 10 characters; an eleventh keystroke is ignored. The posted value is not
            ' checked against this limit here.
            __ctrl.MaxLength = 10
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the name box for row 4, a plain editable input limited to 100 characters. Rows 4
        ''' through 10 each repeat the same set of four builders (name, start, stop, days), with
        ''' only the row number in the field and the ID changed.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtName4() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            ' Binds the page field txtName4 to the new input. Later reads of txtName4 see exactly
            ' this object.
            txtName4 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtName4"
            ' The 100-character cap is enforced only by the browser. A request built by other
            ' means can still post a longer value.
            __ctrl.MaxLength = 100
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the start-date box for row 4. It is set up exactly like the stop-date boxes:
        ''' readonly, with the date-picker and group classes and 90% width.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStart4() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtStart4 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStart4"
            ' Readonly keeps manual typing out, so every start date in these rows arrives through
            ' non-keyboard filling.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the stop-date box for row 4, paired with txtStart4 in the same row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStop4() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtStop4 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStop4"
            ' The readonly attribute makes this box, like its start-date partner, submitted but
            ' not typeable.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the day-count box for row 4. It has the same keystroke filter and 10-character
        ''' cap as txtDays3.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtDays4() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtDays4 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtDays4"
            ' Each day box calls the same numOnly function, so changing that one script function
            ' affects the input filtering of all of them.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            __ctrl.MaxLength = 10
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the name box for row 5. Only the ID and the field change from row 4.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtName5() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            ' Any builder that skipped this assignment would leave txtName5 unset, while the
            ' control itself would still render.
            txtName5 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtName5"
            __ctrl.MaxLength = 100
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the start-date box for row 5.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStart5() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtStart5 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStart5"
            ' Marks the box readonly; it still submits its value with the form.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the stop-date box for row 5.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStop5() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtStop5 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStop5"
            ' The clsDatePick class on the next line appears only on the readonly start and stop
            ' boxes, never on the name or day boxes.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the day-count box for row 5.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtDays5() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtDays5 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtDays5"
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            ' Limits entry to 10 characters in the browser.
            __ctrl.MaxLength = 10
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the name box for row 6.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtName6() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtName6 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtName6"
            ' Name boxes allow 100 characters, ten times the limit on the day boxes.
            __ctrl.MaxLength = 100
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the start-date box for row 6.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStart6() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtStart6 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStart6"
            ' Marks the box readonly so the date cannot be typed in.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the stop-date box for row 6.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStop6() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtStop6 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStop6"
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            ' The class list keeps this box in both the date-picker and the antibiotic selections.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the day-count box for row 6.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtDays6() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtDays6 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtDays6"
            ' Ties the box to the shared numOnly filter; returning false from it drops the key.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            __ctrl.MaxLength = 10
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the name box for row 7.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtName7() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtName7 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtName7"
            ' Caps the name at 100 characters in the browser.
            __ctrl.MaxLength = 100
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the start-date box for row 7.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStart7() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtStart7 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStart7"
            ' The value is read only on postback, since typing is blocked.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the stop-date box for row 7.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStop7() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtStop7 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStop7"
            ' Same readonly treatment as every start and stop box in this file.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the day-count box for row 7.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtDays7() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtDays7 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtDays7"
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            ' The browser stops input after 10 characters.
            __ctrl.MaxLength = 10
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the name box for row 8.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtName8() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtName8 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtName8"
            __ctrl.MaxLength = 100
            ' The shared clsAntiobio class lets script or styles treat the whole row group
            ' together.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the start-date box for row 8.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStart8() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtStart8 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStart8"
            ' Readonly, so the value must be filled without the keyboard.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the stop-date box for row 8.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStop8() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtStop8 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStop8"
            ' Readonly, matching its start-date partner txtStart8.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the day-count box for row 8.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtDays8() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtDays8 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtDays8"
            ' Each key goes through numOnly before it is kept.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            __ctrl.MaxLength = 10
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the name box for row 9.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtName9() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtName9 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtName9"
            ' 100-character client-side limit.
            __ctrl.MaxLength = 100
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the start-date box for row 9.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStart9() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtStart9 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStart9"
            ' Readonly; the value is still posted with the form.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the stop-date box for row 9.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStop9() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtStop9 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStop9"
            ' Typing is blocked, as in the other date boxes.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the day-count box for row 9.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtDays9() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtDays9 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtDays9"
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            ' The 10-character cap is enforced by the browser only.
            __ctrl.MaxLength = 10
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the name box for row 10, the highest numbered row built here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtName10() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            ' Binds txtName10 so page code can read this row's name.
            txtName10 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtName10"
            __ctrl.MaxLength = 100
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the start-date box for row 10.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStart10() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtStart10 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStart10"
            ' Readonly, so the date arrives through non-keyboard filling.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the stop-date box for row 10.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStop10() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtStop10 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStop10"
            ' Readonly, like every other stop box.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("readonly", "readonly")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsDatePick clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the day-count box for row 10, the last of the numbered inputs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtDays10() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtDays10 = __ctrl
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtDays10"
            ' The same numOnly filter as the other day boxes.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            __ctrl.MaxLength = 10
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "clsAntiobio")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the multi-line outcome field, a textarea rather than a text input. Its length
        ''' limit and fixed size come only from rendered attributes, not from control properties.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPatOutcome() As HtmlTextArea
            Dim __ctrl As HtmlTextArea = New HtmlTextArea()
            ' Assigns txtPatOutcome before it is configured, in the same order as the single-line
            ' builders.
            txtPatOutcome = __ctrl
            __ctrl.ID = "txtPatOutcome"
            ' HtmlTextArea has no MaxLength property, so the limit goes in as a raw maxlength
            ' attribute of 1000. Browsers that honour it on textareas stop input there, and the
            ' server does not trim what is posted.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("maxlength", "1000")
            ' Fixed pixel sizing plus resize:none keep the box at 775 by 42 pixels, so the user
            ' cannot drag it larger. Unlike the 90%-wide inputs, it does not follow its
            ' container's width.
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 42px; width: 775px;resize:none;")
            Return __ctrl
        End Function

    End Class
End Namespace
