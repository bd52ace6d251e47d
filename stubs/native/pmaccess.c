/* Stand-in for pmaccess.dll, the licence check. It always refuses: CheckAccessCodeVB answers 3,
   "not registered", whatever it is asked, so the programs run in their own DEMO MODE. No key,
   switch, setting or date gets past it. */

int CheckAccessCodeVB(int program_code) { return 3; }
