# make test: builds the program, the stand-ins and the tests, and runs the tests under Xvfb.
# make run: builds, then starts the program on the current display with the stand-ins.
OUT = src/bin/Release/net48
TESTOUT = tests/NewsJunkie.Tests/bin/Release/net48
NUGET = $(shell dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
STUBS = MONO_IOMAP=all LD_LIBRARY_PATH=$(CURDIR)/stubs/user32

build:
	dotnet build -c Release stubs/System.Speech
	dotnet build -c Release tests/NewsJunkie.Tests
	gcc -shared -fPIC -o stubs/user32/libuser32.so stubs/user32/user32.c
	cp stubs/System.Speech/bin/Release/net48/System.Speech.dll $(OUT)/
	cp stubs/System.Speech/bin/Release/net48/System.Speech.dll $(TESTOUT)/

test: build
	cd $(TESTOUT) && HOME=$$(mktemp -d) $(STUBS) xvfb-run -a mono $(NUGET)xunit.runner.console/2.9.3/tools/net48/xunit.console.exe NewsJunkie.Tests.dll

run: build
	cd $(OUT) && $(STUBS) mono NewsJunkie.exe

.PHONY: build test run
