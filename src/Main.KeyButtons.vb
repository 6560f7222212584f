Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control field is declared WithEvents, so a handler attached with a Handles clause
    ''' follows whatever control is currently assigned to the field. Assigning a new control rewires
    ''' the handler, and assigning Nothing detaches it. Renaming a field breaks every Handles clause
    ''' that names it. The order of these declarations has no effect on layout or tab order.
    ''' </summary>
    Public WithEvents key74 As System.Windows.Forms.Button
    ''' <summary>
    ''' Each key field is Nothing until code assigns a Button to it, so reading a property such as
    ''' Text or Enabled before then throws a NullReferenceException. The numeric suffixes are not in
    ''' sorted order here, so find a key by its name rather than by its position in this list.
    ''' </summary>
    Public WithEvents key28 As System.Windows.Forms.Button
    Public WithEvents key79 As System.Windows.Forms.Button
    Public WithEvents key29 As System.Windows.Forms.Button
    Public WithEvents key78 As System.Windows.Forms.Button
    Public WithEvents key24 As System.Windows.Forms.Button
    Public WithEvents key77 As System.Windows.Forms.Button
    Public WithEvents key25 As System.Windows.Forms.Button
    Public WithEvents key60 As System.Windows.Forms.Button
    Public WithEvents key26 As System.Windows.Forms.Button
    Public WithEvents key63 As System.Windows.Forms.Button
    Public WithEvents key21 As System.Windows.Forms.Button
    Public WithEvents key62 As System.Windows.Forms.Button
    Public WithEvents key22 As System.Windows.Forms.Button
    Public WithEvents key61 As System.Windows.Forms.Button
    Public WithEvents key23 As System.Windows.Forms.Button
    Public WithEvents key66 As System.Windows.Forms.Button
    Public WithEvents key20 As System.Windows.Forms.Button
    Public WithEvents key65 As System.Windows.Forms.Button
    Public WithEvents key37 As System.Windows.Forms.Button
    Public WithEvents key64 As System.Windows.Forms.Button
    Public WithEvents key38 As System.Windows.Forms.Button
    Public WithEvents key69 As System.Windows.Forms.Button
    Public WithEvents key39 As System.Windows.Forms.Button
    Public WithEvents key68 As System.Windows.Forms.Button
    Public WithEvents key34 As System.Windows.Forms.Button
    Public WithEvents key67 As System.Windows.Forms.Button
    Public WithEvents key35 As System.Windows.Forms.Button
    ''' <summary>
    ''' These fields are Public rather than Friend or Private, so any code holding a Main instance
    ''' can replace a key button, and the Handles clauses then follow the new control instead of the
    ''' one shown on the form.
    ''' </summary>
    Public WithEvents key50 As System.Windows.Forms.Button
    Public WithEvents key36 As System.Windows.Forms.Button
    Public WithEvents key53 As System.Windows.Forms.Button
    Public WithEvents key31 As System.Windows.Forms.Button
    Public WithEvents key52 As System.Windows.Forms.Button
    Public WithEvents key32 As System.Windows.Forms.Button
    Public WithEvents key51 As System.Windows.Forms.Button
    Public WithEvents key33 As System.Windows.Forms.Button
    Public WithEvents key56 As System.Windows.Forms.Button
    Public WithEvents key30 As System.Windows.Forms.Button
    Public WithEvents key55 As System.Windows.Forms.Button
    Public WithEvents key47 As System.Windows.Forms.Button
    Public WithEvents key54 As System.Windows.Forms.Button
    Public WithEvents key48 As System.Windows.Forms.Button
    Public WithEvents key59 As System.Windows.Forms.Button
    Public WithEvents key49 As System.Windows.Forms.Button
    Public WithEvents key58 As System.Windows.Forms.Button
    Public WithEvents key44 As System.Windows.Forms.Button
    Public WithEvents key57 As System.Windows.Forms.Button
    Public WithEvents key45 As System.Windows.Forms.Button
    Public WithEvents key40 As System.Windows.Forms.Button
    Public WithEvents key46 As System.Windows.Forms.Button
    Public WithEvents key43 As System.Windows.Forms.Button
    Public WithEvents key41 As System.Windows.Forms.Button
    Public WithEvents key42 As System.Windows.Forms.Button
    ''' <summary>
    ''' Overflow_Control, Overflow_Read and Overflow_Clear are three independent fields. One method
    ''' can serve all three only if its Handles clause lists each of them, and its sender argument
    ''' then tells which one raised the event.
    ''' </summary>
    Public WithEvents Overflow_Control As System.Windows.Forms.Button
    Public WithEvents Overflow_Read As System.Windows.Forms.Button
    Public WithEvents Overflow_Clear As System.Windows.Forms.Button
    ''' <summary>
    ''' The TCA8418_Switch fields are declared in the order 3, 2, 4, and no handler depends on that
    ''' order.
    ''' </summary>
    Public WithEvents TCA8418_Switch3 As System.Windows.Forms.Button
    Public WithEvents TCA8418_Switch2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Clear_Screen is a plain Button like the key fields and raises the same events, so only its
    ''' handlers decide what it does.
    ''' </summary>
    Public WithEvents Clear_Screen As System.Windows.Forms.Button
    Public WithEvents TCA8418_Switch4 As System.Windows.Forms.Button
    ''' <summary>
    ''' C8_Out and C9_Out are separate controls, so enabling or disabling one leaves the other
    ''' unchanged.
    ''' </summary>
    Public WithEvents C8_Out As System.Windows.Forms.Button
    Public WithEvents C9_Out As System.Windows.Forms.Button
    ''' <summary>
    ''' Setting GPI_S82 or GPI_S81 to Nothing detaches its handlers but does not dispose the Button,
    ''' which stays on the form if it was added there.
    ''' </summary>
    Public WithEvents GPI_S82 As System.Windows.Forms.Button
    Public WithEvents GPI_S81 As System.Windows.Forms.Button
End Class
