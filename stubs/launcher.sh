#!/bin/sh
# Stand-in for the programs that the code runs under C:\Program Files (the web browser and
# Steam): it opens nothing and only records the command line it was given, one line a call,
# in launched.log of the folder it runs from.
echo "$*" >> launched.log
