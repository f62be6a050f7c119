#!/bin/sh
# Stand-in for the HTML Help viewer, a host program that is not on this machine. Mono's
# Help.ShowHelp runs the program named by MONO_HELP_VIEWER with "<file>::<page>"; this one only
# prints what it was asked to open.
echo "help viewer: $*"
