# `make test` builds the World Client stand-in, the program and its tests and runs the tests under
# Xvfb; `make run` starts the program with the stand-in, which writes what is said to $(CHAT).
CHAT ?= $(CURDIR)/chat.txt
STAND_IN = LD_LIBRARY_PATH=$(CURDIR)/stubs/vzdapi MONO_IOMAP=all
RUNNER = $(or $(NUGET_PACKAGES),$(HOME)/.nuget/packages)/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe

build:
	gcc -shared -fPIC -Wall -o stubs/vzdapi/libvzdapi.so stubs/vzdapi/vzdapi.c
	dotnet build tests/ExpressIt.Tests.vbproj

test: build
	$(STAND_IN) XDG_DATA_HOME=$(CURDIR)/tests/bin/settings timeout 600 xvfb-run -a mono $(RUNNER) \
		tests/bin/Debug/net48/ExpressIt.Tests.dll -parallel none -noshadow

run: build
	touch $(CHAT)
	$(STAND_IN) VZDAPI_CHAT=$(CHAT) mono src/bin/Debug/net48/ExpressIt.exe

.PHONY: build test run
